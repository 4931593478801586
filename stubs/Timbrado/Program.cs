// Stand-in for the CFDI stamping and cancellation web services that 003 calls through the
// SOAP proxy com.talbezo.timbradodcs.FacturacionRALNEZO (document/literal, namespace "ixdato"),
// and for the SAT's CFDI status query that ModuleCancelaciones.ServiceCall posts
// (SOAPAction http://tempuri.org/IConsultaCFDIService/Consulta). One listener on 127.0.0.1
// answers every path (FacturacionRALNEZO.asmx, WSTimbre.asmx, WSCancelacion.asmx,
// ConsultaCFDIService.svc); the operation is taken from the SOAPAction header.
//   dotnet TimbradoStandIn.dll [port] [dataFolder]
//   TIMBRADO_PORT (default 8085), TIMBRADO_DATA (default ./timbrado-data),
//   TIMBRADO_RFC: the RfcProvCertif it writes in each stamp (default AAA010101AAA).
// The data folder keeps its RSA key and certificate (made at first start), each stamped
// document, the acknowledgements of cancellations and the index of stamps and accounts.
using System.Text;
using System.Xml;

namespace TimbradoStandIn;

public static class Program
{
    const string SoapNs = "http://schemas.xmlsoap.org/soap/envelope/";

    public static void Main(string[] args)
    {
        string port = Arg(args, 0, "TIMBRADO_PORT") ?? "8085";
        string data = Path.GetFullPath(Arg(args, 1, "TIMBRADO_DATA") ?? "timbrado-data");
        var servicio = new Servicio(data, Environment.GetEnvironmentVariable("TIMBRADO_RFC") ?? "AAA010101AAA");

        var builder = WebApplication.CreateBuilder();
        builder.WebHost.UseUrls("http://127.0.0.1:" + port);
        builder.Logging.SetMinimumLevel(LogLevel.Warning);
        var app = builder.Build();
        app.MapPost("/{**path}", async (HttpContext ctx) =>
        {
            string action = ctx.Request.Headers["SOAPAction"].ToString().Trim('"');
            var envelope = new XmlDocument { XmlResolver = null };
            string reply;
            int status = 200;
            try
            {
                using (var reader = new StreamReader(ctx.Request.Body, Encoding.UTF8))
                    envelope.LoadXml(await reader.ReadToEndAsync());
                XmlElement body = envelope.GetElementsByTagName("Body", SoapNs).OfType<XmlElement>().First();
                XmlElement call = body.ChildNodes.OfType<XmlElement>().First();
                if (action.Length == 0) action = call.NamespaceURI + "/" + call.LocalName;
                var p = call.ChildNodes.OfType<XmlElement>().ToDictionary(e => e.LocalName, e => e.InnerText);
                reply = Dispatch(servicio, action, p);
            }
            catch (Exception ex)
            {
                status = 500;
                reply = Fault(ex is SoapFault ? ex.Message : "Server was unable to process request. ---> " + ex.Message);
            }
            ctx.Response.StatusCode = status;
            ctx.Response.ContentType = "text/xml; charset=utf-8";
            await ctx.Response.WriteAsync(reply, new UTF8Encoding(false));
        });
        Console.WriteLine($"Timbrado stand-in listening on 127.0.0.1:{port}, data {data}, NoCertificadoSAT {servicio.NoCertificadoSat}");
        app.Run();
    }

    static string Arg(string[] args, int i, string env) =>
        args.Length > i && args[i].Length > 0 ? args[i] : Environment.GetEnvironmentVariable(env);

    static string Dispatch(Servicio s, string action, Dictionary<string, string> p)
    {
        string Get(string name) => p.TryGetValue(name, out var v) ? v : "";
        int Int(string name) => int.TryParse(Get(name), out var v) ? v : 0;
        string op = action.Substring(action.LastIndexOf('/') + 1);
        switch (action)
        {
            case "ixdato/TimbrarCFDI":
                return Respuesta(op, s.Timbrar(Get("xml"), false));
            case "ixdato/TimbrarRetencion":
                return Respuesta(op, s.Timbrar(Get("xml"), true));
            case "ixdato/CancelarCFDI":
                return Respuesta(op, s.Cancelar(Get("rfcEmisor"), Get("uuid"), false));
            case "ixdato/CancelarRetencion":
                return Respuesta(op, s.Cancelar(Get("rfcEmisor"), Get("uuid"), true));
            case "ixdato/DescargarAcuseCancelacion":
                return Respuesta(op, s.Acuse(Get("uuid"), Get("emisor")));
            case "ixdato/Syberia_Timbres_Registrar":
                return Respuesta(op, s.Registrar(Get("rfc"), Get("allias"), Get("lugarExp"), Get("cp"), Get("timbresDisponibles"), Get("fechaUltimaCompra")));
            case "ixdato/Syberia_Timbres_Consultar":
                return Respuesta(op, s.Consultar(Int("idSyberiaTimbres")));
            case "ixdato/Syberia_Timbres_Descontar":
                return Respuesta(op, s.Descontar(Int("idSyberiaTimbres")));
            case "http://tempuri.org/IConsultaCFDIService/Consulta":
                return Consulta(s, Get("expresionImpresa"));
        }
        throw new SoapFault("Server did not recognize the value of HTTP Header SOAPAction: " + action + ".");
    }

    /// <summary>The wrapped literal response the proxy reads: {Op}Response/{Op}Result in "ixdato",
    /// a String() as string elements, an Integer as text.</summary>
    static string Respuesta(string op, object result) => Sobre(w =>
    {
        w.WriteStartElement(op + "Response", "ixdato");
        w.WriteStartElement(op + "Result", "ixdato");
        if (result is string[] items)
            foreach (var item in items) w.WriteElementString("string", "ixdato", item);
        else
            w.WriteString(Convert.ToString(result, System.Globalization.CultureInfo.InvariantCulture));
        w.WriteEndElement();
        w.WriteEndElement();
    });

    /// <summary>The SAT status of one CFDI, in the data contract whose EsCancelable, CodigoEstatus,
    /// Estado and EstatusCancelacion the forms read.</summary>
    static string Consulta(Servicio s, string expresion)
    {
        var q = System.Web.HttpUtility.ParseQueryString(expresion.TrimStart('?'));
        var estado = s.Estado(q["re"] ?? "", q["rr"] ?? "", q["tt"] ?? "", q["id"] ?? "");
        const string a = "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio";
        return Sobre(w =>
        {
            w.WriteStartElement("ConsultaResponse", "http://tempuri.org/");
            w.WriteStartElement("ConsultaResult", "http://tempuri.org/");
            w.WriteAttributeString("xmlns", "a", null, a);
            w.WriteElementString("CodigoEstatus", a, estado.CodigoEstatus);
            w.WriteElementString("EsCancelable", a, estado.EsCancelable);
            w.WriteElementString("Estado", a, estado.Estado);
            w.WriteElementString("EstatusCancelacion", a, estado.EstatusCancelacion);
            w.WriteEndElement();
            w.WriteEndElement();
        });
    }

    static string Fault(string message) => Sobre(w =>
    {
        w.WriteStartElement("soap", "Fault", SoapNs);
        w.WriteElementString("faultcode", "soap:Server");
        w.WriteElementString("faultstring", message);
        w.WriteElementString("detail", "");
        w.WriteEndElement();
    });

    static string Sobre(Action<XmlWriter> cuerpo)
    {
        var sb = new StringBuilder();
        using (var w = XmlWriter.Create(sb, new XmlWriterSettings { OmitXmlDeclaration = true }))
        {
            w.WriteStartElement("soap", "Envelope", SoapNs);
            w.WriteAttributeString("xmlns", "xsi", null, "http://www.w3.org/2001/XMLSchema-instance");
            w.WriteAttributeString("xmlns", "xsd", null, "http://www.w3.org/2001/XMLSchema");
            w.WriteStartElement("soap", "Body", SoapNs);
            cuerpo(w);
            w.WriteEndElement();
            w.WriteEndElement();
        }
        return "<?xml version=\"1.0\" encoding=\"utf-8\"?>" + sb;
    }
}

/// <summary>A request the service refuses as a whole: answered as a SOAP fault.</summary>
public sealed class SoapFault(string message) : Exception(message);
