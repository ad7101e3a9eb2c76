using System;
using System.Data.SqlClient;
using Newtonsoft.Json;
using Newtonsoft.Json.Linq;

namespace RabbitMQ
{
    /// <summary>
    /// Sends the program's messages (orders, stock movements, price lists, guides ...) to the broker.
    /// sendQueue wraps the object in a header whose 13th to 15th fields are group, IDECOMMERCE and
    /// IDORDER (where the guias/parte_entrada consumers read them) and logs the message in QUEUE_MQ
    /// (idqueue '2'): sent as estado '42' tipo '1'; when the broker can't be reached, kept as
    /// estado '09' tipo '2' for the trays' resend (RabbitMQ_BL.ListarReenvios("2", "09")). The log row has
    /// no IDHASH: the hash is the receiving side's repeat check (DescargarColaMQGuias.ExisteLlaveHash).
    /// </summary>
    public class EnviarColaMQ
    {
        /// <param name="llave">"IDORDER,group" of the message, or "".</param>
        /// <param name="ConexionLocal">Local store of the old program (SQL Server Compact file); not used here.</param>
        public void sendQueue(string cola, object mensaje, string llave, string ConexionMQ, string ConexionLocal, string Maquina)
        {
            string[] partesLlave = (llave ?? "").Split(',');
            string idorder = partesLlave[0], group = partesLlave.Length > 1 ? partesLlave[1] : "";
            var cfg = System.Configuration.ConfigurationManager.AppSettings;
            var txt = new JObject
            {
                ["queue"] = cola, ["fecha"] = DateTime.Now.ToString("yyyyMMddHHmmss"), ["maquina"] = Maquina ?? "",
                ["idqueue"] = "2", ["estado"] = "24", ["tipo"] = "1", ["idempresa"] = cfg["idempresa"] ?? "",
                ["idsucursal"] = cfg["idsucursal"] ?? "", ["usuario"] = cfg["usuario_id"] ?? "",
                ["destination"] = "", ["IDMESSAGE"] = "", ["idpersona"] = "",
                ["group"] = Valor(group), ["IDECOMMERCE"] = 0, ["IDORDER"] = Valor(idorder),
                ["data"] = mensaje is string s ? (JToken)s : JToken.FromObject(mensaje)
            }.ToString(Formatting.None);

            bool enviado = true;
            Exception error = null;
            try
            {
                Publicar(cola, txt);
            }
            catch (Exception ex)
            {
                enviado = false;
                error = ex;
            }
            try
            {
                using (var cn = new SqlConnection(ConexionMQ))
                {
                    cn.Open();
                    var cmd = new SqlCommand("INSERT INTO QUEUE_MQ ([queue], fecha, txt, idqueue, estado, IDECOMMERCE, IDORDER, tipo, fechaproceso, [group], MAQUINA) " +
                        "VALUES (@queue, CURRENT_TIMESTAMP, @txt, '2', @estado, '0', @IDORDER, @tipo, CURRENT_TIMESTAMP, @group, @MAQUINA)", cn);
                    cmd.Parameters.AddWithValue("@queue", cola);
                    cmd.Parameters.AddWithValue("@txt", txt);
                    cmd.Parameters.AddWithValue("@estado", enviado ? "42" : "09");
                    cmd.Parameters.AddWithValue("@IDORDER", idorder);
                    cmd.Parameters.AddWithValue("@tipo", enviado ? "1" : "2");
                    cmd.Parameters.AddWithValue("@group", group);
                    cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                    cmd.ExecuteNonQuery();
                }
            }
            catch (Exception) when (enviado)
            {
                // the message went out; only its log row is missing
            }
            catch (Exception ex)
            {
                throw new Exception("No se pudo enviar ni guardar el mensaje de " + cola + ": " + error.Message + " / " + ex.Message);
            }
        }

        /// <summary>Sends again, as it is, a text already built (a QUEUE_MQ row or a command such as "fill:direccionescli").</summary>
        public void sendQueueReenvio(string cola, string txt, string llave, string ConexionMQ, string ConexionLocal, string Maquina)
        {
            Publicar(cola, txt);
        }

        /// <summary>Sends again a guide or stock-receipt message ("IDORDER,group") and marks its QUEUE_MQ row as sent.</summary>
        public void sendQueueReenvioTransferencias(string cola, string txt, string llave, string ConexionMQ, string Maquina)
        {
            Publicar(cola, txt);
            string[] partesLlave = (llave ?? "").Split(',');
            using (var cn = new SqlConnection(ConexionMQ))
            {
                cn.Open();
                var cmd = new SqlCommand("UPDATE QUEUE_MQ SET estado = '42', tipo = '1', fechaproceso = CURRENT_TIMESTAMP, MAQUINA = @MAQUINA " +
                    "WHERE idqueue = '2' AND [queue] = @queue AND IDORDER = @IDORDER AND [group] = @group", cn);
                cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                cmd.Parameters.AddWithValue("@queue", cola);
                cmd.Parameters.AddWithValue("@IDORDER", partesLlave[0]);
                cmd.Parameters.AddWithValue("@group", partesLlave.Length > 1 ? partesLlave[1] : "");
                cmd.ExecuteNonQuery();
            }
        }

        static void Publicar(string cola, string txt)
        {
            using (var p = new Producer(cola))
                p.SendMessage(txt);
        }

        static JToken Valor(string v)
        {
            return long.TryParse(v, out long n) ? (JToken)n : v;
        }
    }
}
