// Stand-in for the mail server the program sends through with System.Net.Mail.SmtpClient (the
// company's or user's outgoing mail settings: SMTPHost, SMTPPort, HabilitarSSL, Usuario,
// Contrasena). A small SMTP server on 127.0.0.1: HELO/EHLO, AUTH LOGIN/PLAIN (any credentials),
// MAIL FROM, RCPT TO, DATA, RSET, NOOP, QUIT; no TLS. Each message is kept as an .eml file, with
// its envelope sender and recipients (Bcc included) in X-Envelope-From / X-Envelope-To headers.
//   dotnet SmtpStandIn.dll [port] [mailFolder]
//   SMTP_PORT (default 2525), SMTP_DIR (default ./correo).
using System.Net;
using System.Net.Sockets;
using System.Text;

namespace SmtpStandIn;

public static class Program
{
    public static void Main(string[] args)
    {
        int port = int.Parse(Arg(args, 0, "SMTP_PORT") ?? "2525");
        string folder = Path.GetFullPath(Arg(args, 1, "SMTP_DIR") ?? "correo");
        Directory.CreateDirectory(folder);
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"SMTP stand-in listening on 127.0.0.1:{port}, messages in {folder}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() =>
            {
                try { using (client) new Sesion(client.GetStream(), folder).Run(); }
                catch (IOException) { }
            }) { IsBackground = true }.Start();
        }
    }

    static string Arg(string[] args, int i, string env) =>
        args.Length > i && args[i].Length > 0 ? args[i] : Environment.GetEnvironmentVariable(env);
}

/// <summary>One SMTP conversation.</summary>
sealed class Sesion(Stream red, string folder)
{
    readonly BufferedStream entrada = new(red);
    bool saludo;
    string remitente;
    readonly List<string> destinatarios = new();

    void Responder(string linea)
    {
        byte[] b = Encoding.ASCII.GetBytes(linea + "\r\n");
        red.Write(b, 0, b.Length);
    }

    /// <summary>One line without its CRLF, as bytes; null when the client has gone.</summary>
    byte[] LeerLinea()
    {
        var linea = new MemoryStream();
        int b;
        while ((b = entrada.ReadByte()) >= 0)
        {
            if (b == '\n')
            {
                byte[] r = linea.ToArray();
                return r.Length > 0 && r[^1] == '\r' ? r[..^1] : r;
            }
            linea.WriteByte((byte)b);
        }
        return linea.Length > 0 ? linea.ToArray() : null;
    }

    string LeerTexto() => LeerLinea() is { } l ? Encoding.UTF8.GetString(l) : null;

    public void Run()
    {
        Responder("220 127.0.0.1 SMTP stand-in ready");
        string linea;
        while ((linea = LeerTexto()) != null)
        {
            int espacio = linea.IndexOf(' ');
            string verbo = (espacio < 0 ? linea : linea[..espacio]).ToUpperInvariant();
            string resto = espacio < 0 ? "" : linea[(espacio + 1)..].Trim();
            switch (verbo)
            {
                case "HELO":
                    saludo = true; Reiniciar();
                    Responder("250 127.0.0.1");
                    break;
                case "EHLO":
                    saludo = true; Reiniciar();
                    Responder("250-127.0.0.1");
                    Responder("250-AUTH LOGIN PLAIN");
                    Responder("250 8BITMIME");
                    break;
                case "AUTH":
                    Autenticar(resto);
                    break;
                case "MAIL":
                    if (!saludo) { Responder("503 5.5.1 Send HELO/EHLO first"); break; }
                    if (!resto.StartsWith("FROM:", StringComparison.OrdinalIgnoreCase)) { Responder("501 5.5.4 Syntax: MAIL FROM:<address>"); break; }
                    Reiniciar();
                    remitente = Direccion(resto[5..]);
                    Responder("250 2.1.0 OK");
                    break;
                case "RCPT":
                    if (remitente == null) { Responder("503 5.5.1 Need MAIL before RCPT"); break; }
                    if (!resto.StartsWith("TO:", StringComparison.OrdinalIgnoreCase) || Direccion(resto[3..]).Length == 0) { Responder("501 5.5.4 Syntax: RCPT TO:<address>"); break; }
                    destinatarios.Add(Direccion(resto[3..]));
                    Responder("250 2.1.5 OK");
                    break;
                case "DATA":
                    if (destinatarios.Count == 0) { Responder("503 5.5.1 Need RCPT before DATA"); break; }
                    Responder("354 End data with <CR><LF>.<CR><LF>");
                    string archivo = Guardar();
                    if (archivo == null) return;
                    Reiniciar();
                    Responder("250 2.0.0 OK queued as " + Path.GetFileName(archivo));
                    break;
                case "RSET":
                    Reiniciar();
                    Responder("250 2.0.0 OK");
                    break;
                case "NOOP":
                    Responder("250 2.0.0 OK");
                    break;
                case "QUIT":
                    Responder("221 2.0.0 Bye");
                    return;
                default:
                    Responder("502 5.5.2 Command not implemented");
                    break;
            }
        }
    }

    void Reiniciar() { remitente = null; destinatarios.Clear(); }

    static string Direccion(string s)
    {
        s = s.Trim();
        int fin = s.IndexOf('>');
        if (s.StartsWith('<') && fin > 0) return s[1..fin].Trim();
        int espacio = s.IndexOf(' ');
        return espacio < 0 ? s : s[..espacio];
    }

    /// <summary>AUTH PLAIN or LOGIN: the credentials are read and accepted.</summary>
    void Autenticar(string resto)
    {
        string[] partes = resto.Split(' ', 2, StringSplitOptions.RemoveEmptyEntries);
        string mecanismo = partes.Length > 0 ? partes[0].ToUpperInvariant() : "";
        if (mecanismo == "PLAIN")
        {
            if (partes.Length < 2) { Responder("334 "); if (LeerTexto() == null) return; }
            Responder("235 2.7.0 Authentication successful");
        }
        else if (mecanismo == "LOGIN")
        {
            if (partes.Length < 2) { Responder("334 VXNlcm5hbWU6"); if (LeerTexto() == null) return; }
            Responder("334 UGFzc3dvcmQ6");
            if (LeerTexto() == null) return;
            Responder("235 2.7.0 Authentication successful");
        }
        else
            Responder("504 5.5.4 Unrecognized authentication type");
    }

    /// <summary>Reads the message up to the lone dot and writes it as an .eml file.</summary>
    string Guardar()
    {
        var mensaje = new MemoryStream();
        void Escribir(string s) { byte[] b = Encoding.UTF8.GetBytes(s); mensaje.Write(b, 0, b.Length); }
        Escribir("X-Envelope-From: <" + remitente + ">\r\n");
        Escribir("X-Envelope-To: " + string.Join(", ", destinatarios.Select(d => "<" + d + ">")) + "\r\n");
        while (true)
        {
            byte[] l = LeerLinea();
            if (l == null) return null;
            if (l.Length == 1 && l[0] == '.') break;
            if (l.Length > 0 && l[0] == '.') l = l[1..];
            mensaje.Write(l, 0, l.Length);
            mensaje.Write("\r\n"u8);
        }
        string archivo = Path.Combine(folder, DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") + "-" + Guid.NewGuid().ToString("N")[..8] + ".eml");
        File.WriteAllBytes(archivo, mensaje.ToArray());
        return archivo;
    }
}
