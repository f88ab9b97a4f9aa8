// Stand-in for the e-invoicing web service (electronic documents and their events before the tax
// authority) that class CDE of 002 calls at DEURLBase (ConfiguracionesTPV) with "Authorization: Bearer
// <DEToken>"; the real service can't be had here. Written from CDE's requests, all POST with JSON:
//   de/enviar      the document          -> approved with a new code (CDC), or rejected with the reasons
//   de/consultar   {cdc} or {tipoDocumento, timbrado, establecimiento, punto, numero} -> its state
//   de/cancelar    {cdc, motivo}         -> an approved document becomes CANCELADO
//   de/inutilizar  {tipoDocumento, timbrado, establecimiento, punto, desde, hasta, motivo} -> the range is void
//   de/reenviar    {cdc, email}          -> the resend is recorded (no mail leaves this machine)
// Every answer is {"ok", "mensaje", "estado", "codigo", "cdc"}. A wrong token gets 401, a body that is no
// JSON object 400. The documents, their states and the void ranges are kept in memory and written to a
// JSON file.
using System.Globalization;
using System.Text.RegularExpressions;

/// <summary>
/// Registers one POST route per handler; each route checks the bearer token and parses the body,
/// then, under a lock on the in-memory store, runs the handler and rewrites the whole JSON file,
/// whether the handler accepted or refused the request. Documents are matched by a key built from
/// type, timbrado, establishment, point and the number padded to seven digits. Enviar appends a
/// record for every attempt, rejected ones included, so Find takes the last match, searching by CDC
/// when one is sent and by that key otherwise. Void ranges are stored under the same key with an
/// empty number, and Voided compares numbers as integers against them. Inutilizar refuses a range
/// holding an approved or cancelled number; once it records the range, it marks every kept document
/// whose number falls in any void range as INUTILIZADO.
/// </summary>
class DEService(string token, string file)
{
    readonly JsonObject store = new();
    JsonArray Docs => (JsonArray)(store["documentos"] ??= new JsonArray());
    JsonArray Voids => (JsonArray)(store["inutilizados"] ??= new JsonArray());

    public void Map(WebApplication app, int port)
    {
        foreach (var (path, handler) in new (string, Func<JsonObject, IResult>)[]
                 { ("enviar", Enviar), ("consultar", Consultar), ("cancelar", Cancelar), ("inutilizar", Inutilizar), ("reenviar", Reenviar) })
            app.MapPost("/de/" + path, async (HttpRequest req) =>
            {
                if (req.Headers.Authorization.ToString() != "Bearer " + token)
                    return Json.Answer(401, false, "Acceso denegado: token invalido", ("codigo", "0401"));
                JsonObject body;
                try { body = await Json.Body(req); }
                catch (JsonException e) { return Json.Answer(400, false, "Documento mal formado: " + e.Message, ("codigo", "0400")); }
                lock (store)
                {
                    var answer = handler(body);
                    Json.Save(file, store);
                    return answer;
                }
            }).RequireHost("*:" + port);
    }

    static string Key(JsonNode d, string numero) =>
        $"{Json.S(d["tipoDocumento"])}|{Json.S(d["timbrado"])}|{Json.S(d["establecimiento"])}|{Json.S(d["punto"])}|{numero.PadLeft(7, '0')}";

    JsonObject Find(JsonObject b) => Docs.OfType<JsonObject>().LastOrDefault(d =>
        Json.S(b["cdc"]) != "" ? Json.S(d["cdc"]) == Json.S(b["cdc"]) : Json.S(d["clave"]) == Key(b, Json.S(b["numero"])));

    static IResult State(bool ok, string mensaje, JsonObject d, string codigo) =>
        Json.Answer(200, ok, mensaje, ("estado", Json.S(d["estado"])), ("codigo", codigo), ("cdc", Json.S(d["cdc"])));

    IResult Enviar(JsonObject b)
    {
        var errors = Check(b);
        string clave = Key(b, Json.S(b["numero"]));
        var held = Docs.OfType<JsonObject>().LastOrDefault(d => Json.S(d["clave"]) == clave && Json.S(d["estado"]) is "APROBADO" or "CANCELADO");
        if (held != null) errors.Add($"el numero ya fue aprobado (CDC {Json.S(held["cdc"])})");
        if (Voided(b, Json.S(b["numero"]))) errors.Add("el numero fue inutilizado");
        var doc = new JsonObject { ["clave"] = clave, ["cdc"] = "", ["recibido"] = DateTime.Now, ["documento"] = b.DeepClone() };
        Docs.Add(doc);
        if (errors.Count > 0)
        {
            doc["estado"] = "RECHAZADO";
            return State(false, "Documento rechazado: " + string.Join("; ", errors), doc, "0160");
        }
        doc["estado"] = "APROBADO";
        doc["cdc"] = Cdc(b);
        return State(true, "Autorizacion del documento satisfactoria", doc, "0260");
    }

    /// <summary>What makes a document malformed: missing or wrong fields, totals that don't add up.</summary>
    static List<string> Check(JsonObject b)
    {
        var e = new List<string>();
        void Need(bool ok, string what) { if (!ok) e.Add(what); }
        bool Digits(JsonNode n, int len) => Regex.IsMatch(Json.S(n), $"^[0-9]{{{len}}}$");
        Need(Json.S(b["tipoDocumento"]) is "1" or "5", "tipoDocumento debe ser 1 (factura) o 5 (nota de credito)");
        Need(Digits(b["timbrado"], 8), "timbrado de 8 digitos");
        Need(Digits(b["establecimiento"], 3) && Digits(b["punto"], 3) && Digits(b["numero"], 7), "establecimiento (3), punto (3) y numero (7 digitos)");
        Need(DateTime.TryParse(Json.S(b["fecha"]), CultureInfo.InvariantCulture, out _), "fecha de emision");
        Need(Regex.IsMatch(Json.S(b["emisor"]?["ruc"]), "^[0-9]{1,8}-[0-9]$"), "RUC del emisor (nnnnnnnn-d)");
        Need(Json.S(b["emisor"]?["razonSocial"]) != "", "razon social del emisor");
        Need(Json.S(b["receptor"]?["razonSocial"]) != "", "nombre o razon social del receptor");
        var items = (b["items"] as JsonArray)?.OfType<JsonObject>().ToList() ?? new();
        Need(items.Count > 0, "al menos un item");
        decimal total = 0, iva = 0;
        foreach (var (it, i) in items.Select((it, i) => (it, i + 1)))
        {
            decimal? q = Json.D(it["cantidad"]), p = Json.D(it["precioUnitario"]), t = Json.D(it["total"]), v = Json.D(it["totalIVA"]);
            decimal desc = Json.D(it["descuento"]) ?? 0;
            Need(Json.S(it["descripcion"]) != "", $"item {i}: descripcion");
            Need(q > 0 && p >= 0 && t != null && v != null, $"item {i}: cantidad, precio, total e IVA");
            Need(Json.S(it["iva"]) is "0" or "5" or "10", $"item {i}: tasa de IVA 0, 5 o 10");
            if (q > 0 && p != null && t != null) Need(Math.Abs(q.Value * p.Value - desc - t.Value) <= 1, $"item {i}: cantidad x precio - descuento no es el total");
            total += t ?? 0; iva += v ?? 0;
        }
        Need(Math.Abs((Json.D(b["totales"]?["total"]) ?? -1) - total) <= 1, "el total no es la suma de los items");
        Need(Math.Abs((Json.D(b["totales"]?["totalIVA"]) ?? -1) - iva) <= 1, "el IVA total no es la suma del IVA de los items");
        if (Json.S(b["tipoDocumento"]) == "5")
            Need(Json.S(b["documentoAsociado"]?["comprobante"]) != "" || Json.S(b["documentoAsociado"]?["cdc"]) != "", "documento asociado de la nota de credito");
        return e;
    }

    /// <summary>
    /// The document's code, 44 digits: type, issuer's RUC and check digit, establishment, point, number,
    /// taxpayer type, date, emission type, a random security code and a modulo-11 check digit.
    /// </summary>
    static string Cdc(JsonObject b)
    {
        var ruc = Json.S(b["emisor"]["ruc"]).Split('-');
        string c = Json.S(b["tipoDocumento"]).PadLeft(2, '0') + ruc[0].PadLeft(8, '0') + ruc[1] + Json.S(b["establecimiento"]) +
                   Json.S(b["punto"]) + Json.S(b["numero"]) + "1" + DateTime.Parse(Json.S(b["fecha"]), CultureInfo.InvariantCulture).ToString("yyyyMMdd") +
                   "1" + Random.Shared.Next(1, 999999999).ToString("000000000");
        int sum = 0, k = 2;
        for (int i = c.Length - 1; i >= 0; i--, k = k == 11 ? 2 : k + 1) sum += (c[i] - '0') * k;
        int r = sum % 11;
        return c + (r > 1 ? 11 - r : 0);
    }

    bool Voided(JsonNode b, string numero) => int.TryParse(numero, out int n) && Voids.OfType<JsonObject>().Any(v =>
        Json.S(v["clave"]) == Key(b, "") && (int)Json.D(v["desde"]) <= n && n <= (int)Json.D(v["hasta"]));

    IResult Consultar(JsonObject b)
    {
        var d = Find(b);
        if (d != null) return State(true, $"Documento {Json.S(d["estado"])}", d, "0422");
        if (Voided(b, Json.S(b["numero"]))) return Json.Answer(200, true, "Numero inutilizado", ("estado", "INUTILIZADO"), ("codigo", "0422"));
        return Json.Answer(404, false, "Documento no encontrado", ("codigo", "0420"));
    }

    IResult Cancelar(JsonObject b)
    {
        var d = Find(b);
        if (d == null || Json.S(b["cdc"]) == "") return Json.Answer(404, false, "Documento no encontrado", ("codigo", "0420"));
        if (Json.S(b["motivo"]).Length < 5) return State(false, "Evento rechazado: el motivo debe tener al menos 5 caracteres", d, "4001");
        if (Json.S(d["estado"]) != "APROBADO") return State(false, $"Evento rechazado: el documento esta {Json.S(d["estado"])}", d, "4002");
        d["estado"] = "CANCELADO";
        d["cancelacion"] = new JsonObject { ["fecha"] = DateTime.Now, ["motivo"] = Json.S(b["motivo"]) };
        return State(true, "Evento de cancelacion registrado", d, "0600");
    }

    IResult Inutilizar(JsonObject b)
    {
        int.TryParse(Json.S(b["desde"]), out int desde);
        int.TryParse(Json.S(b["hasta"]), out int hasta);
        if (Json.S(b["motivo"]).Length < 5) return Json.Answer(200, false, "Evento rechazado: el motivo debe tener al menos 5 caracteres", ("codigo", "4001"));
        if (desde < 1 || hasta < desde || Json.S(b["timbrado"]).Length != 8)
            return Json.Answer(200, false, "Evento rechazado: timbrado y rango de numeros (desde, hasta)", ("codigo", "4003"));
        var used = Docs.OfType<JsonObject>().FirstOrDefault(d => Json.S(d["estado"]) is "APROBADO" or "CANCELADO" &&
            Enumerable.Range(desde, hasta - desde + 1).Any(n => Json.S(d["clave"]) == Key(b, n.ToString())));
        if (used != null) return Json.Answer(200, false, $"Evento rechazado: el numero ya fue aprobado (CDC {Json.S(used["cdc"])})", ("codigo", "4004"));
        Voids.Add(new JsonObject { ["clave"] = Key(b, ""), ["desde"] = desde, ["hasta"] = hasta, ["motivo"] = Json.S(b["motivo"]) });
        foreach (var d in Docs.OfType<JsonObject>().Where(d => Voided(d["documento"], Json.S(d["documento"]?["numero"]))))
            d["estado"] = "INUTILIZADO";
        return Json.Answer(200, true, $"Rango {desde} a {hasta} inutilizado", ("estado", "INUTILIZADO"), ("codigo", "0600"));
    }

    IResult Reenviar(JsonObject b)
    {
        var d = Find(b);
        if (d == null || Json.S(b["cdc"]) == "") return Json.Answer(404, false, "Documento no encontrado", ("codigo", "0420"));
        if (!Regex.IsMatch(Json.S(b["email"]), @"^[^@\s]+@[^@\s]+\.[^@\s]+$")) return State(false, "Correo electronico no valido", d, "4005");
        if (Json.S(d["estado"]) is not ("APROBADO" or "CANCELADO")) return State(false, $"El documento esta {Json.S(d["estado"])}", d, "4002");
        ((JsonArray)(d["correos"] ??= new JsonArray())).Add(new JsonObject { ["fecha"] = DateTime.Now, ["email"] = Json.S(b["email"]) });
        return State(true, "Documento y KuDE reenviados a " + Json.S(b["email"]), d, "0700");
    }
}
