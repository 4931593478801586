// Stand-in for the phone top-up and bill-payment web API that the frmRecargas* forms call
// (form-urlencoded POSTs answered in JSON, read into RecargaAltaUsuario, ErrorResponse and
// RecargaReporteCuenta). A small server on 127.0.0.1 under /app/api/:
//   RegistroCuenta  key, nip, nombre, apellidos, correo, telefono[, nomComercial]: opens an account
//                   and answers it with its own web-service key and nip (data.ws).
//   ReportarCompra  key (the account's ReportarCompraKEY or ws key), monto[, bolsa, referencia]:
//                   credits a payment to the account's balance in that bolsa.
//   Venta           key, nip, telefono (or referencia), monto[, bolsa, carrier]: sells a top-up or
//                   service payment, charged to the balance; refused when it is over the balance.
//   getSales        key, nip, fecha (yyyy-MM-dd)[, bolsa]: the account's movements of that day.
// Every refusal is {"success": false, "message": "..."}, the shape ErrorResponse reads. Bolsa 1 is
// phone time, 2 bill payments (the BolsaID of SERVICIOS_Productos); each has its own balance.
// Accounts, balances and movements are kept in recargas.json in the data folder.
//   dotnet RecargasStandIn.dll [port] [dataFolder]
//   RECARGAS_PORT (default 8087), RECARGAS_DATA (default ./recargas-data).
using System.Globalization;
using System.Security.Cryptography;
using System.Text.Json;

namespace RecargasStandIn;

public sealed class Movimiento
{
    public string TransID { get; set; }
    public string Fecha { get; set; }
    public string Carrier { get; set; }
    public string Telefono { get; set; }
    public string Folio { get; set; }
    public string Status { get; set; }
    public decimal Monto { get; set; }
    public decimal Cargo { get; set; }
    public decimal Abono { get; set; }
    public string Bolsa { get; set; }
    public decimal Comision { get; set; }
    public decimal SaldoFinal { get; set; }
}

public sealed class Cuenta
{
    public string CuentaID { get; set; }
    public string Nombre { get; set; }
    public string Apellidos { get; set; }
    public string NombreComercial { get; set; }
    public string Email { get; set; }
    public string Telefono { get; set; }
    public string Password { get; set; }
    public string Key { get; set; }
    public string Nip { get; set; }
    public string CompraKey { get; set; }
    public Dictionary<string, decimal> Saldos { get; set; } = new();
    public List<Movimiento> Movimientos { get; set; } = new();
}

public static class Program
{
    static readonly JsonSerializerOptions Json = new() { PropertyNamingPolicy = null, WriteIndented = true };
    static readonly object Candado = new();
    static List<Cuenta> cuentas;
    static string archivo;
    static string baseUrl;

    public static void Main(string[] args)
    {
        string port = Arg(args, 0, "RECARGAS_PORT") ?? "8087";
        string data = Path.GetFullPath(Arg(args, 1, "RECARGAS_DATA") ?? "recargas-data");
        Directory.CreateDirectory(data);
        archivo = Path.Combine(data, "recargas.json");
        cuentas = File.Exists(archivo) ? JsonSerializer.Deserialize<List<Cuenta>>(File.ReadAllText(archivo)) : new List<Cuenta>();
        baseUrl = "http://127.0.0.1:" + port + "/app/api/";

        var builder = WebApplication.CreateBuilder();
        builder.WebHost.UseUrls("http://127.0.0.1:" + port);
        builder.Logging.SetMinimumLevel(LogLevel.Warning);
        var app = builder.Build();
        app.MapPost("/app/api/{operacion}", async (string operacion, HttpContext ctx) =>
        {
            var f = ctx.Request.HasFormContentType ? await ctx.Request.ReadFormAsync() : null;
            string P(string name) => f?[name].ToString().Trim() ?? "";
            object respuesta;
            lock (Candado)
                respuesta = operacion switch
                {
                    "RegistroCuenta" => Registrar(P("key"), P("nip"), P("nombre"), P("apellidos"), P("correo"), P("telefono"), P("nomComercial")),
                    "ReportarCompra" => Abonar(P("key"), P("monto"), P("bolsa"), P("referencia")),
                    "Venta" => Vender(P("key"), P("nip"), P("telefono").Length > 0 ? P("telefono") : P("referencia"), P("monto"), P("bolsa"), P("carrier")),
                    "getSales" => Reporte(P("key"), P("nip"), P("fecha"), P("bolsa")),
                    _ => Error("Operación desconocida: " + operacion),
                };
            return Results.Json(respuesta, Json);
        });
        Console.WriteLine($"Top-up stand-in listening on {baseUrl}, data {archivo}");
        app.Run();
    }

    static string Arg(string[] args, int i, string env) =>
        args.Length > i && args[i].Length > 0 ? args[i] : Environment.GetEnvironmentVariable(env);

    static object Error(string mensaje) => new { success = false, message = mensaje };

    static void Guardar() => File.WriteAllText(archivo, JsonSerializer.Serialize(cuentas, Json));

    static string Aleatorio(int digitos) =>
        string.Concat(Enumerable.Range(0, digitos).Select(_ => (char)('0' + RandomNumberGenerator.GetInt32(10))));

    static string Ahora() => DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);

    static string Texto(decimal d) => d.ToString("0.00", CultureInfo.InvariantCulture);

    static string Bolsa(string bolsa) => bolsa.Length == 0 ? "1" : bolsa;

    static bool Importe(string texto, out decimal monto) =>
        decimal.TryParse(texto, NumberStyles.Number, CultureInfo.InvariantCulture, out monto) && monto > 0;

    static Cuenta Autenticar(string key, string nip) =>
        cuentas.FirstOrDefault(c => c.Key == key && c.Nip == nip && key.Length > 0);

    static object Registrar(string key, string nip, string nombre, string apellidos, string correo, string telefono, string comercial)
    {
        if (key.Length == 0 || nip.Length == 0) return Error("Se requieren key y nip del distribuidor.");
        if (telefono.Length != 10 || !telefono.All(char.IsDigit)) return Error("El teléfono debe tener 10 dígitos.");
        if (nombre.Length == 0 || apellidos.Length == 0) return Error("El nombre y los apellidos son obligatorios.");
        if (cuentas.Any(c => c.Telefono == telefono)) return Error("Ya existe una cuenta con el teléfono " + telefono + ".");
        var c = new Cuenta
        {
            CuentaID = (cuentas.Count + 1).ToString(CultureInfo.InvariantCulture),
            Nombre = nombre, Apellidos = apellidos, NombreComercial = comercial, Email = correo, Telefono = telefono,
            Password = Aleatorio(8), Key = Convert.ToHexString(RandomNumberGenerator.GetBytes(16)).ToLowerInvariant(),
            Nip = Aleatorio(4), CompraKey = Convert.ToHexString(RandomNumberGenerator.GetBytes(8)).ToLowerInvariant(),
        };
        cuentas.Add(c);
        Guardar();
        string completo = nombre + " " + apellidos;
        return new
        {
            success = true,
            message = "Cuenta registrada.",
            data = new Dictionary<string, object>
            {
                ["cuentaID"] = c.CuentaID, ["dominio"] = "127.0.0.1", ["email"] = correo, ["envioEmail"] = correo.Length > 0 ? "1" : "0",
                ["Nombre"] = comercial.Length > 0 ? comercial : completo, ["NombreCompleto"] = completo, ["NumeroCuenta"] = c.CuentaID.PadLeft(8, '0'),
                ["password"] = c.Password, ["perfilID"] = "1", ["ReferenciaPagos"] = c.CuentaID.PadLeft(8, '0'),
                ["ReportarCompraKEY"] = c.CompraKey, ["ReportarCompraURL"] = baseUrl + "ReportarCompra", ["RolDefault"] = "1",
                ["Status"] = "1", ["uid"] = Guid.NewGuid().ToString(), ["Usuario"] = telefono, ["usuarioID"] = c.CuentaID, ["via"] = "API",
                ["ws"] = new { key = c.Key, nip = c.Nip },
            },
        };
    }

    static Movimiento Movimiento(Cuenta c, string bolsa, string carrier, string telefono, decimal monto, decimal cargo, decimal abono)
    {
        c.Saldos[bolsa] = c.Saldos.GetValueOrDefault(bolsa) - cargo + abono;
        var m = new Movimiento
        {
            TransID = (cuentas.Sum(x => x.Movimientos.Count) + 1).ToString(CultureInfo.InvariantCulture),
            Fecha = Ahora(), Carrier = carrier, Telefono = telefono, Folio = Aleatorio(10), Status = "Exitosa",
            Monto = monto, Cargo = cargo, Abono = abono, Bolsa = bolsa, SaldoFinal = c.Saldos[bolsa],
        };
        c.Movimientos.Add(m);
        Guardar();
        return m;
    }

    static object Abonar(string key, string monto, string bolsa, string referencia)
    {
        Cuenta c = cuentas.FirstOrDefault(x => key.Length > 0 && (x.CompraKey == key || x.Key == key));
        if (c == null) return Error("Llave de compra inválida.");
        if (!Importe(monto, out decimal importe)) return Error("Importe inválido: " + monto);
        var m = Movimiento(c, Bolsa(bolsa), "Abono", referencia, importe, 0, importe);
        return new { success = true, message = "Abono aplicado.", data = new { m.TransID, m.Folio, m.Fecha, Saldo = Texto(m.SaldoFinal) } };
    }

    static object Vender(string key, string nip, string telefono, string monto, string bolsa, string carrier)
    {
        Cuenta c = Autenticar(key, nip);
        if (c == null) return Error("Key o nip inválidos.");
        bolsa = Bolsa(bolsa);
        if (bolsa == "1" && (telefono.Length != 10 || !telefono.All(char.IsDigit))) return Error("El número telefónico debe tener 10 dígitos.");
        if (telefono.Length == 0) return Error("La referencia es obligatoria.");
        if (!Importe(monto, out decimal importe)) return Error("Importe inválido: " + monto);
        decimal saldo = c.Saldos.GetValueOrDefault(bolsa);
        if (importe > saldo) return Error("Saldo insuficiente: el saldo de la bolsa " + bolsa + " es " + Texto(saldo) + ".");
        var m = Movimiento(c, bolsa, carrier, telefono, importe, importe, 0);
        return new { success = true, message = "Transacción exitosa.", data = new { m.TransID, m.Folio, m.Fecha, m.Telefono, Monto = Texto(m.Monto), Saldo = Texto(m.SaldoFinal) } };
    }

    static object Reporte(string key, string nip, string fecha, string bolsa)
    {
        Cuenta c = Autenticar(key, nip);
        if (c == null) return Error("Key o nip inválidos.");
        if (!DateTime.TryParseExact(fecha, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, out _))
            return Error("Fecha inválida: " + fecha);
        var filas = c.Movimientos.Where(m => m.Fecha.StartsWith(fecha) && (bolsa.Length == 0 || m.Bolsa == bolsa))
            .Select(m => new Dictionary<string, string>
            {
                ["TransID"] = m.TransID, ["Fecha"] = m.Fecha, ["Carrier"] = m.Carrier, ["Telefono"] = m.Telefono, ["Folio"] = m.Folio,
                ["Status"] = m.Status, ["Monto"] = Texto(m.Monto), ["Cargo"] = Texto(m.Cargo), ["Abono"] = Texto(m.Abono),
                ["Bolsa"] = m.Bolsa, ["Comision"] = Texto(m.Comision), ["Saldo Final"] = Texto(m.SaldoFinal),
            }).ToList();
        return new { success = true, message = "", data = filas };
    }
}
