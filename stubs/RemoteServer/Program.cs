// Stand-in for the remote-message server that TelreRio's remote client (FrmClienteRemoto) sends to at the
// settings ServidorIP/Porta. Each TCP connection carries one payload, written whole and then closed:
// a text message (Cliente.EnviarMensagem, UTF-8) or a screen image (the stream of Remoto.Util.ToStream).
// Messages are appended to <dir>/mensagens.txt, one line each (time, sender, text); images are kept as
// <dir>/tela-<n>.<ext>. Both are logged on the console.
// Usage: dotnet RemoteServer.dll [port=8081] [dir=.]
using System.Net;
using System.Net.Sockets;
using System.Text;

int port = args.Length > 0 ? int.Parse(args[0]) : 8081;
string dir = Path.GetFullPath(args.Length > 1 ? args[1] : ".");
Directory.CreateDirectory(dir);
string mensagens = Path.Combine(dir, "mensagens.txt");
int imagens = 0;
var trava = new object();

var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"RemoteServer on 127.0.0.1:{port}, keeping what it receives in {dir}");

while (true)
{
    var client = await listener.AcceptTcpClientAsync();
    _ = Task.Run(async () =>
    {
        using (client)
        {
            string remetente = client.Client.RemoteEndPoint?.ToString();
            var dados = new MemoryStream();
            try { await client.GetStream().CopyToAsync(dados); }
            catch (IOException) { }
            Guardar(remetente, dados.ToArray());
        }
    });
}

void Guardar(string remetente, byte[] dados)
{
    if (dados.Length == 0) return;
    string ext = Extensao(dados);
    lock (trava)
    {
        if (ext != null)
        {
            string arquivo = Path.Combine(dir, $"tela-{++imagens}.{ext}");
            File.WriteAllBytes(arquivo, dados);
            Console.WriteLine($"{DateTime.Now:yyyy-MM-dd HH:mm:ss} {remetente} imagem {dados.Length} bytes -> {arquivo}");
        }
        else
        {
            string linha = $"{DateTime.Now:yyyy-MM-dd HH:mm:ss} {remetente} {Encoding.UTF8.GetString(dados)}";
            File.AppendAllText(mensagens, linha + Environment.NewLine, new UTF8Encoding(false));
            Console.WriteLine(linha);
        }
    }
}

// JPEG and PNG images, told apart by their first bytes; anything else is a text message.
static string Extensao(byte[] d)
{
    bool Inicia(params byte[] m) => d.Length >= m.Length && m.Select((b, i) => d[i] == b).All(x => x);
    if (Inicia(0xFF, 0xD8, 0xFF)) return "jpg";
    if (Inicia(0x89, 0x50, 0x4E, 0x47)) return "png";
    return null;
}
