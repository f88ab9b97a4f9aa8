// Stand-in for the PentaAPI sales feed, https://ventas.example/api/contrato/ventas, that CPentaAPI of 002
// posts an invoice or its cancellation to with "Authorization: Bearer <token>"; the real server can't be
// had here (ventas.example is mapped to this machine, its certificate is made by the start script).
// Written from CPentaAPI's body: {"contrato", "fecha", "ventas": [{comprobante, fecha, tipo, moneda,
// gravadas10, gravadas5, exentas, total, cliente, ruc[, anulado]}]}. It checks the token, the contract
// and every field, keeps the sales (a cancellation marks the sale it names), writing them to a JSON
// file, and answers one JSON object, {"ok", "mensaje", "registradas"}, which CPentaAPI reads as a
// one-row table.
using System.Globalization;
using System.Text.RegularExpressions;

class PentaAPI(string token, string contrato, string file)
{
    readonly JsonObject store = new();

    public void Map(WebApplication app) => app.MapPost("/api/contrato/ventas", async (HttpRequest req) =>
    {
        if (req.Headers.Authorization.ToString() != "Bearer " + token) return Json.Answer(401, false, "Token invalido");
        JsonObject body;
        try { body = await Json.Body(req); }
        catch (JsonException e) { return Json.Answer(400, false, "JSON mal formado: " + e.Message); }
        if (Json.S(body["contrato"]) != contrato) return Json.Answer(403, false, "Contrato desconocido");
        var ventas = (body["ventas"] as JsonArray)?.OfType<JsonObject>().ToList() ?? new();
        if (ventas.Count == 0 || !DateTime.TryParse(Json.S(body["fecha"]), CultureInfo.InvariantCulture, out _))
            return Json.Answer(400, false, "Faltan la fecha o las ventas");
        lock (store)
        {
            foreach (var v in ventas)
            {
                var error = Check(v);
                if (error != null) return Json.Answer(400, false, $"Venta {Json.S(v["comprobante"])}: {error}");
            }
            foreach (var v in ventas)
            {
                string comprobante = Json.S(v["comprobante"]);
                if (v["anulado"] != null) ((JsonObject)store[comprobante])["anulado"] = Json.S(v["anulado"]);
                else store[comprobante] = v.DeepClone();
            }
            Json.Save(file, store);
        }
        return Json.Answer(200, true, $"{ventas.Count} venta(s) procesada(s)", ("registradas", ventas.Count));
    }).RequireHost("ventas.example");

    /// <summary>Why a sale can't be taken, or null.</summary>
    string Check(JsonObject v)
    {
        string comprobante = Json.S(v["comprobante"]);
        decimal?[] m = { Json.D(v["gravadas10"]), Json.D(v["gravadas5"]), Json.D(v["exentas"]), Json.D(v["total"]) };
        if (!Regex.IsMatch(comprobante, "^[0-9]{3}-[0-9]{3}-[0-9]{7}$")) return "comprobante nnn-nnn-nnnnnnn";
        if (!DateTime.TryParse(Json.S(v["fecha"]), CultureInfo.InvariantCulture, out _)) return "fecha";
        if (Json.S(v["tipo"]) != "FACT" || Json.S(v["moneda"]) != "GS") return "tipo FACT y moneda GS";
        if (m.Any(x => x == null) || Math.Abs(m[0].Value + m[1].Value + m[2].Value - m[3].Value) > 1) return "gravadas y exentas no suman el total";
        if (Json.S(v["cliente"]) == "" || Json.S(v["ruc"]) == "") return "cliente y ruc";
        if (v["anulado"] != null)
            return store[comprobante] == null ? "no se registro esta venta" : Json.S(v["anulado"]) is "S" or "N" ? null : "anulado S o N";
        return store[comprobante] != null ? "la venta ya fue registrada" : null;
    }
}
