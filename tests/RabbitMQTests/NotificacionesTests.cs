/*
 * Checks that one call to Notificaciones.Enviar adds exactly two entries to the list served at the
 * WhatsApp_Api setting's /recibidos, one per expected phone and key, and that each entry's query
 * carries the text percent-encoded.
 */
using System.Linq;
using System.Net;
using Newtonsoft.Json.Linq;
using Xunit;

namespace RabbitMQTests
{
    /// <summary>007 against the seeded empresa_db.Notificaciones (3 rows, 2 active) and the WhatsApp stand-in.</summary>
    public class NotificacionesTests
    {
        static JArray Recibidos()
        {
            using (var web = new WebClient())
                return JArray.Parse(web.DownloadString(Servicios.Ajuste("WhatsApp_Api") + "/recibidos"));
        }

        [Fact]
        public void EnviaUnMensajeACadaFilaActiva()
        {
            int antes = Recibidos().Count;

            Notificaciones.Notificaciones.Enviar("Pedido 15 aprobado");

            // Skipping the count taken before sending leaves only what this send added, provided
            // the endpoint appends entries in order; the OrderBy below makes the comparison
            // independent of send order.
            var nuevos = Recibidos().Skip(antes).ToList();
            Assert.Equal(new[] { "+51912345678 222222", "+51987654321 111111" }, nuevos.Select(r => r["phone"] + " " + r["apikey"]).OrderBy(x => x));
            Assert.All(nuevos, r => Assert.Contains("&text=Pedido%2015%20aprobado&", (string)r["query"]));
        }
    }
}
