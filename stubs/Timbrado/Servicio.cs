// Stand-in for the stamping provider's work behind the FacturacionRALNEZO web service: stamps
// CFDI 3.3 documents and CFDI of retentions (Retenciones 1.0) with a TimbreFiscalDigital 1.1
// sealed by its own key, cancels what it stamped, hands out the cancellation acknowledgement,
// answers the SAT status of what it stamped, and keeps stamp accounts (Syberia_Timbres_*) whose
// balance is the stamps bought less the documents stamped for the account's RFC.
using System.Globalization;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Text.Json;
using System.Xml;

namespace TimbradoStandIn;

public sealed class Timbre
{
    public string UUID { get; set; }
    public bool Retencion { get; set; }
    public string Emisor { get; set; }
    public string Receptor { get; set; }
    public string Total { get; set; }
    public string FechaTimbrado { get; set; }
    public string Cancelado { get; set; }
}

public sealed class Cuenta
{
    public int Id { get; set; }
    public string Rfc { get; set; }
    public string Alias { get; set; }
    public string LugarExp { get; set; }
    public string CP { get; set; }
    public int Comprados { get; set; }
    public string FechaUltimaCompra { get; set; }
}

public sealed class Indice
{
    public List<Timbre> Timbres { get; set; } = new();
    public List<Cuenta> Cuentas { get; set; } = new();
}

public sealed record EstadoSat(string CodigoEstatus, string EsCancelable, string Estado, string EstatusCancelacion);

public sealed class Servicio
{
    const string CfdiNs = "http://www.sat.gob.mx/cfd/3";
    const string RetNs = "http://www.sat.gob.mx/esquemas/retencionpago/1";
    const string TfdNs = "http://www.sat.gob.mx/TimbreFiscalDigital";
    const string XsiNs = "http://www.w3.org/2001/XMLSchema-instance";

    readonly string data, indiceFile;
    readonly RSA llave;
    readonly Indice indice;
    public readonly string NoCertificadoSat, RfcProvCertif;

    public Servicio(string dataFolder, string rfcProvCertif)
    {
        data = dataFolder;
        RfcProvCertif = rfcProvCertif;
        Directory.CreateDirectory(Path.Combine(data, "cfdi"));
        Directory.CreateDirectory(Path.Combine(data, "acuses"));
        string keyFile = Path.Combine(data, "sat.key.pem"), cerFile = Path.Combine(data, "sat.cer");
        llave = RSA.Create(2048);
        if (File.Exists(keyFile) && File.Exists(cerFile))
            llave.ImportFromPem(File.ReadAllText(keyFile));
        else
        {
            // The certificate number is 20 digits whose ASCII bytes are the serial, as SAT's are.
            string numero = string.Concat(Enumerable.Range(0, 20).Select(i => (char)('0' + RandomNumberGenerator.GetInt32(i == 0 ? 1 : 0, 10))));
            var req = new CertificateRequest("CN=Timbrado stand-in, O=Timbrado stand-in", llave, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
            using var cer = req.Create(req.SubjectName, X509SignatureGenerator.CreateForRSA(llave, RSASignaturePadding.Pkcs1),
                DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(4), Encoding.ASCII.GetBytes(numero));
            File.WriteAllText(keyFile, llave.ExportPkcs8PrivateKeyPem());
            File.WriteAllBytes(cerFile, cer.Export(X509ContentType.Cert));
        }
        using (var cer = X509CertificateLoader.LoadCertificateFromFile(cerFile))
            NoCertificadoSat = Encoding.ASCII.GetString(Convert.FromHexString(cer.SerialNumber));
        indiceFile = Path.Combine(data, "indice.json");
        indice = File.Exists(indiceFile) ? JsonSerializer.Deserialize<Indice>(File.ReadAllText(indiceFile)) : new Indice();
    }

    void Guardar() => File.WriteAllText(indiceFile, JsonSerializer.Serialize(indice, new JsonSerializerOptions { WriteIndented = true }));

    string Sellar(string cadena) => Convert.ToBase64String(llave.SignData(Encoding.UTF8.GetBytes(cadena), HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1));

    Timbre Buscar(string uuid) => indice.Timbres.FirstOrDefault(t => string.Equals(t.UUID, uuid?.Trim(), StringComparison.OrdinalIgnoreCase));

    static bool Mismo(string a, string b) => string.Equals(a?.Trim(), b?.Trim(), StringComparison.OrdinalIgnoreCase);

    /// <summary>Stamps one document: {stamped XML, UUID, FechaTimbrado, SelloSAT, NoCertificadoSAT,
    /// RfcProvCertif}, or {error message} when the document is refused.</summary>
    public string[] Timbrar(string xml, bool retencion)
    {
        var doc = new XmlDocument { PreserveWhitespace = true, XmlResolver = null };
        try { doc.LoadXml(xml); }
        catch (XmlException ex) { return new[] { "301 - XML mal formado: " + ex.Message }; }
        XmlElement raiz = doc.DocumentElement;
        string ns = retencion ? RetNs : CfdiNs;
        if (raiz.LocalName != (retencion ? "Retenciones" : "Comprobante") || raiz.NamespaceURI != ns
            || raiz.GetAttribute("Version") != (retencion ? "1.0" : "3.3"))
            return new[] { "301 - XML mal formado: el documento no es " + (retencion ? "un CFDI de retenciones 1.0." : "un CFDI versión 3.3.") };
        string sello = raiz.GetAttribute("Sello");
        string noCertificado = raiz.GetAttribute(retencion ? "NumCert" : "NoCertificado");
        string certificado = raiz.GetAttribute(retencion ? "Cert" : "Certificado");
        if (sello.Length == 0 || !EsBase64(sello))
            return new[] { "302 - Sello mal formado o inválido." };
        if (noCertificado.Length == 0)
            return new[] { "301 - XML mal formado: falta el número de certificado." };
        try { using var c = X509CertificateLoader.LoadCertificate(Convert.FromBase64String(certificado)); }
        catch (Exception) { return new[] { "308 - Certificado no expedido por el SAT o ilegible." }; }
        if (doc.GetElementsByTagName("TimbreFiscalDigital", TfdNs).Count > 0)
            return new[] { "307 - El CFDI contiene un timbre previamente." };
        string emisor = Atributo(raiz, ns, "Emisor", retencion ? "RFCEmisor" : "Rfc");
        if (emisor.Length == 0)
            return new[] { "301 - XML mal formado: falta el RFC del emisor." };
        string receptor = retencion ? Atributo(raiz.GetElementsByTagName("Receptor", ns).OfType<XmlElement>().FirstOrDefault(), ns, "Nacional", "RFCRecep")
                                    : Atributo(raiz, ns, "Receptor", "Rfc");
        string total = retencion ? Atributo(raiz, ns, "Totales", "montoTotOperacion") : raiz.GetAttribute("Total");

        lock (this)
        {
            string uuid = Guid.NewGuid().ToString().ToUpperInvariant();
            string fecha = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture);
            string selloSat = Sellar("||1.1|" + uuid + "|" + fecha + "|" + RfcProvCertif + "|" + sello + "|" + NoCertificadoSat + "||");

            XmlElement tfd = doc.CreateElement("tfd", "TimbreFiscalDigital", TfdNs);
            XmlAttribute ubicacion = doc.CreateAttribute("xsi", "schemaLocation", XsiNs);
            ubicacion.Value = TfdNs + " http://www.sat.gob.mx/sitio_internet/cfd/TimbreFiscalDigital/TimbreFiscalDigitalv11.xsd";
            tfd.Attributes.Append(ubicacion);
            tfd.SetAttribute("Version", "1.1");
            tfd.SetAttribute("UUID", uuid);
            tfd.SetAttribute("FechaTimbrado", fecha);
            tfd.SetAttribute("RfcProvCertif", RfcProvCertif);
            tfd.SetAttribute("SelloCFD", sello);
            tfd.SetAttribute("NoCertificadoSAT", NoCertificadoSat);
            tfd.SetAttribute("SelloSAT", selloSat);
            XmlElement complemento = raiz.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => e.LocalName == "Complemento" && e.NamespaceURI == ns);
            if (complemento == null)
            {
                complemento = doc.CreateElement(raiz.Prefix, "Complemento", ns);
                XmlElement addenda = raiz.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => e.LocalName == "Addenda" && e.NamespaceURI == ns);
                if (addenda != null) raiz.InsertBefore(complemento, addenda); else raiz.AppendChild(complemento);
            }
            complemento.AppendChild(tfd);

            doc.Save(Path.Combine(data, "cfdi", uuid + ".xml"));
            indice.Timbres.Add(new Timbre { UUID = uuid, Retencion = retencion, Emisor = emisor, Receptor = receptor, Total = total, FechaTimbrado = fecha });
            Guardar();
            return new[] { doc.OuterXml, uuid, fecha, selloSat, NoCertificadoSat, RfcProvCertif };
        }
    }

    static string Atributo(XmlElement padre, string ns, string hijo, string atributo) =>
        padre?.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => e.LocalName == hijo && e.NamespaceURI == ns)?.GetAttribute(atributo) ?? "";

    static bool EsBase64(string s)
    {
        var buffer = new byte[s.Length];
        return Convert.TryFromBase64String(s, buffer, out _);
    }

    /// <summary>Cancels a document it stamped: {message, SAT code}: 201 cancelled now, 202 already
    /// cancelled, 203 the UUID belongs to another issuer, 205 unknown UUID.</summary>
    public string[] Cancelar(string rfcEmisor, string uuid, bool retencion)
    {
        lock (this)
        {
            Timbre t = Buscar(uuid);
            if (t == null || t.Retencion != retencion)
                return new[] { "UUID " + uuid + " no encontrado.", "205" };
            if (!Mismo(t.Emisor, rfcEmisor))
                return new[] { "El UUID " + uuid + " no corresponde al emisor " + rfcEmisor + ".", "203" };
            if (t.Cancelado != null)
                return new[] { "UUID " + t.UUID + " previamente cancelado.", "202" };
            t.Cancelado = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture);

            var acuse = new XmlDocument();
            XmlElement raiz = acuse.CreateElement("Acuse", "http://cancelacfd.sat.gob.mx");
            acuse.AppendChild(raiz);
            raiz.SetAttribute("Fecha", t.Cancelado);
            raiz.SetAttribute("RfcEmisor", t.Emisor);
            XmlElement folios = acuse.CreateElement("Folios", raiz.NamespaceURI);
            raiz.AppendChild(folios);
            folios.AppendChild(acuse.CreateElement("UUID", raiz.NamespaceURI)).InnerText = t.UUID;
            folios.AppendChild(acuse.CreateElement("EstatusUUID", raiz.NamespaceURI)).InnerText = "201";
            raiz.AppendChild(acuse.CreateElement("NoCertificadoSAT", raiz.NamespaceURI)).InnerText = NoCertificadoSat;
            raiz.AppendChild(acuse.CreateElement("SelloSAT", raiz.NamespaceURI)).InnerText =
                Sellar("||" + t.Cancelado + "|" + t.Emisor + "|" + t.UUID + "|201||");
            acuse.Save(Path.Combine(data, "acuses", t.UUID + ".xml"));
            Guardar();
            return new[] { "Solicitud de cancelación recibida para el UUID " + t.UUID + ".", "201" };
        }
    }

    /// <summary>{acuse XML} of a cancelled UUID of that issuer, or {error message}.</summary>
    public string[] Acuse(string uuid, string emisor)
    {
        lock (this)
        {
            Timbre t = Buscar(uuid);
            string archivo = t == null ? null : Path.Combine(data, "acuses", t.UUID + ".xml");
            if (t == null || t.Cancelado == null || !Mismo(t.Emisor, emisor) || !File.Exists(archivo))
                return new[] { "No existe acuse de cancelación del UUID " + uuid + " para el emisor " + emisor + "." };
            return new[] { File.ReadAllText(archivo) };
        }
    }

    /// <summary>The SAT status of a CFDI given its issuer, receiver, total and UUID.</summary>
    public EstadoSat Estado(string re, string rr, string tt, string id)
    {
        lock (this)
        {
            Timbre t = Buscar(id);
            bool totalDistinto = decimal.TryParse(tt, NumberStyles.Number, CultureInfo.InvariantCulture, out var pedido)
                && decimal.TryParse(t?.Total, NumberStyles.Number, CultureInfo.InvariantCulture, out var real) && Math.Abs(pedido - real) >= 0.01m;
            if (t == null || !Mismo(t.Emisor, re) || !Mismo(t.Receptor, rr) || totalDistinto)
                return new EstadoSat("N - 602: Comprobante no encontrado.", "", "No Encontrado", "");
            return t.Cancelado == null
                ? new EstadoSat("S - Comprobante obtenido satisfactoriamente.", "Cancelable sin aceptación", "Vigente", "")
                : new EstadoSat("S - Comprobante obtenido satisfactoriamente.", "No cancelable", "Cancelado", "Cancelado sin aceptación");
        }
    }

    /// <summary>Registers a purchase of stamps for an RFC; answers the account id (the same id
    /// for an RFC already registered, whose stamps are added).</summary>
    public int Registrar(string rfc, string alias, string lugarExp, string cp, string timbres, string fechaUltimaCompra)
    {
        if (rfc.Trim().Length == 0) throw new SoapFault("El RFC es obligatorio.");
        if (!int.TryParse(timbres, out int cantidad) || cantidad < 0) throw new SoapFault("Cantidad de timbres inválida: " + timbres);
        lock (this)
        {
            Cuenta c = indice.Cuentas.FirstOrDefault(x => Mismo(x.Rfc, rfc));
            if (c == null)
            {
                c = new Cuenta { Id = indice.Cuentas.Select(x => x.Id).DefaultIfEmpty(0).Max() + 1, Rfc = rfc.Trim().ToUpperInvariant() };
                indice.Cuentas.Add(c);
            }
            c.Alias = alias; c.LugarExp = lugarExp; c.CP = cp;
            c.Comprados += cantidad;
            c.FechaUltimaCompra = fechaUltimaCompra;
            Guardar();
            return c.Id;
        }
    }

    /// <summary>Stamps left on an account: bought less stamped for its RFC; 0 for an unknown id.</summary>
    public int Consultar(int id)
    {
        lock (this)
        {
            Cuenta c = indice.Cuentas.FirstOrDefault(x => x.Id == id);
            return c == null ? 0 : c.Comprados - indice.Timbres.Count(t => Mismo(t.Emisor, c.Rfc));
        }
    }

    /// <summary>Called by the program after each stamp. The stamp was already counted when it was
    /// made, so this answers the balance left; -1 for an unknown account.</summary>
    public int Descontar(int id)
    {
        lock (this)
            return indice.Cuentas.Any(x => x.Id == id) ? Consultar(id) : -1;
    }
}
