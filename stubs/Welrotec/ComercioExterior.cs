// Stand-in for the Welrotec.CFDI.V33 classes of the SAT "Comercio Exterior 1.1" CFDI complement
// (not served): XmlSerializer classes with the members the program sets, written in the
// complement's namespace (prefix cce11). Catalog keys and amounts are kept as the text the
// program formats; the xxxSpecified flags tell XmlSerializer whether to write an optional attribute.
using System.Xml.Serialization;

namespace Welrotec.CFDI.V33
{
    internal static class Cce11
    {
        public const string Namespace = "http://www.sat.gob.mx/ComercioExterior11";
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    [XmlRoot("ComercioExterior", Namespace = Cce11.Namespace, IsNullable = false)]
    public class ComercioExterior
    {
        [XmlElement("Emisor")] public ComercioExteriorEmisor Emisor;
        [XmlElement("Propietario")] public ComercioExteriorPropietario[] Propietario;
        [XmlElement("Receptor")] public ComercioExteriorReceptor Receptor;
        [XmlElement("Destinatario")] public ComercioExteriorDestinatario[] Destinatario;
        [XmlArray("Mercancias"), XmlArrayItem("Mercancia", IsNullable = false)] public ComercioExteriorMercancia[] Mercancias;

        [XmlAttribute] public string Version = "1.1";
        [XmlAttribute] public string MotivoTraslado;
        [XmlIgnore] public bool MotivoTrasladoSpecified;
        [XmlAttribute] public c_TipoOperacion TipoOperacion;
        [XmlAttribute] public string ClaveDePedimento;
        [XmlIgnore] public bool ClaveDePedimentoSpecified;
        [XmlAttribute] public int CertificadoOrigen;
        [XmlIgnore] public bool CertificadoOrigenSpecified;
        [XmlAttribute] public string NumCertificadoOrigen;
        [XmlAttribute] public string NumeroExportadorConfiable;
        [XmlAttribute] public string Incoterm;
        [XmlIgnore] public bool IncotermSpecified;
        [XmlAttribute] public int Subdivision;
        [XmlIgnore] public bool SubdivisionSpecified;
        [XmlAttribute] public string Observaciones;
        [XmlAttribute] public string TipoCambioUSD;
        [XmlIgnore] public bool TipoCambioUSDSpecified;
        [XmlAttribute] public string TotalUSD;
        [XmlIgnore] public bool TotalUSDSpecified;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorEmisor
    {
        public ComercioExteriorEmisorDomicilio Domicilio;
        [XmlAttribute] public string Curp;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorEmisorDomicilio
    {
        [XmlAttribute] public string Calle;
        [XmlAttribute] public string NumeroExterior;
        [XmlAttribute] public string Colonia;
        [XmlIgnore] public bool ColoniaSpecified;
        [XmlAttribute] public string Localidad;
        [XmlIgnore] public bool LocalidadSpecified;
        [XmlAttribute] public string Municipio;
        [XmlIgnore] public bool MunicipioSpecified;
        [XmlAttribute] public string Estado;
        [XmlAttribute] public string Pais;
        [XmlAttribute] public string CodigoPostal;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorPropietario
    {
        [XmlAttribute] public string NumRegIdTrib;
        [XmlAttribute] public string ResidenciaFiscal;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorReceptor
    {
        public ComercioExteriorReceptorDomicilio Domicilio;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorReceptorDomicilio
    {
        [XmlAttribute] public string Calle;
        [XmlAttribute] public string Estado;
        [XmlAttribute] public string Pais;
        [XmlAttribute] public string CodigoPostal;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorDestinatario
    {
        [XmlElement("Domicilio")] public ComercioExteriorDestinatarioDomicilio[] Domicilio;
        [XmlAttribute] public string NumRegIdTrib;
        [XmlAttribute] public string Nombre;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorDestinatarioDomicilio
    {
        [XmlAttribute] public string Calle;
        [XmlAttribute] public string Estado;
        [XmlAttribute] public string Pais;
        [XmlAttribute] public string CodigoPostal;
    }

    [XmlType(AnonymousType = true, Namespace = Cce11.Namespace)]
    public class ComercioExteriorMercancia
    {
        [XmlAttribute] public string NoIdentificacion;
        [XmlAttribute] public string FraccionArancelaria;
        [XmlAttribute] public string CantidadAduana;
        [XmlIgnore] public bool CantidadAduanaSpecified;
        [XmlAttribute] public c_UnidadAduana UnidadAduana;
        [XmlIgnore] public bool UnidadAduanaSpecified;
        [XmlAttribute] public string ValorUnitarioAduana;
        [XmlIgnore] public bool ValorUnitarioAduanaSpecified;
        [XmlAttribute] public string ValorDolares;
    }

    /// <summary>SAT catalog c_TipoOperacion: 2 is export.</summary>
    [XmlType(Namespace = Cce11.Namespace)]
    public enum c_TipoOperacion
    {
        [XmlEnum("2")] Item2,
    }

    /// <summary>SAT catalog c_UnidadAduana (customs units of measure).</summary>
    [XmlType(Namespace = Cce11.Namespace)]
    public enum c_UnidadAduana
    {
        [XmlEnum("01")] Item01,
        [XmlEnum("02")] Item02,
        [XmlEnum("03")] Item03,
        [XmlEnum("04")] Item04,
        [XmlEnum("05")] Item05,
        [XmlEnum("06")] Item06,
        [XmlEnum("07")] Item07,
        [XmlEnum("08")] Item08,
        [XmlEnum("09")] Item09,
        [XmlEnum("10")] Item10,
        [XmlEnum("11")] Item11,
        [XmlEnum("12")] Item12,
        [XmlEnum("13")] Item13,
        [XmlEnum("14")] Item14,
        [XmlEnum("15")] Item15,
        [XmlEnum("16")] Item16,
        [XmlEnum("17")] Item17,
        [XmlEnum("18")] Item18,
        [XmlEnum("19")] Item19,
        [XmlEnum("20")] Item20,
        [XmlEnum("21")] Item21,
        [XmlEnum("99")] Item99,
    }
}
