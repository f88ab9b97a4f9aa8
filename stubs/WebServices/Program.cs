// Host of two stand-ins for web services that 002 calls and that can't be had here (see DEService.cs
// and PentaAPI.cs), started by stubs/start (stubs/WebServices/start):
//   WebServices <port> <DE token> <PentaAPI token> <PentaAPI contract> <data folder>
// The e-invoicing service listens on http://127.0.0.1:<port>/de/..., PentaAPI on https://ventas.example
// (127.0.0.1:443) with the certificate ventas.crt / ventas.key of the data folder.
global using System.Text.Json;
global using System.Text.Json.Nodes;
using System.Net;
using System.Security.Cryptography.X509Certificates;

var (port, deToken, pentaToken, contrato, dir) = (int.Parse(args[0]), args[1], args[2], args[3], args[4]);
var builder = WebApplication.CreateSlimBuilder();
builder.Logging.ClearProviders();
builder.WebHost.ConfigureKestrel(k =>
{
    k.Listen(IPAddress.Loopback, port);
    var cert = X509Certificate2.CreateFromPemFile(Path.Combine(dir, "ventas.crt"), Path.Combine(dir, "ventas.key"));
    k.Listen(IPAddress.Loopback, 443, o => o.UseHttps(cert));
});
var app = builder.Build();
new DEService(deToken, Path.Combine(dir, "de.json")).Map(app, port);
new PentaAPI(pentaToken, contrato, Path.Combine(dir, "pentaapi.json")).Map(app);
Console.WriteLine($"e-invoicing service on http://127.0.0.1:{port}/de/, PentaAPI on https://ventas.example:443");
app.Run();

/// <summary>What both stand-ins share: the JSON answer, reading values, writing what they keep to a file.</summary>
static class Json
{
    static readonly JsonSerializerOptions Options = new() { Encoder = System.Text.Encodings.Web.JavaScriptEncoder.UnsafeRelaxedJsonEscaping };

    public static IResult Answer(int status, bool ok, string mensaje, params (string, JsonNode)[] more)
    {
        var o = new JsonObject { ["ok"] = ok, ["mensaje"] = mensaje };
        foreach (var (k, v) in more) o[k] = v;
        if (!ok) Console.WriteLine($"{DateTime.Now:HH:mm:ss} refused ({status}): {mensaje}");
        return Results.Content(o.ToJsonString(Options), "application/json", System.Text.Encoding.UTF8, status);
    }

    public static string S(JsonNode n) => n?.ToString().Trim() ?? "";

    /// <summary>A number written as a JSON number or as text ("10000", "10000.5", "10000,5").</summary>
    public static decimal? D(JsonNode n) =>
        decimal.TryParse(S(n).Replace(',', '.'), System.Globalization.NumberStyles.Float,
                         System.Globalization.CultureInfo.InvariantCulture, out var d) ? d : null;

    public static async Task<JsonObject> Body(HttpRequest req)
    {
        using var r = new StreamReader(req.Body, System.Text.Encoding.UTF8);
        return JsonNode.Parse(await r.ReadToEndAsync()) as JsonObject
               ?? throw new JsonException("se esperaba un objeto JSON");
    }

    public static void Save(string file, JsonObject store) =>
        File.WriteAllText(file, store.ToJsonString(new JsonSerializerOptions(Options) { WriteIndented = true }));
}
