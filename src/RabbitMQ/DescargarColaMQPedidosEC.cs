using System;
using System.Data.SqlClient;
using System.Security.Cryptography;
using System.Text;
using Newtonsoft.Json.Linq;

namespace RabbitMQ
{
    /// <summary>
    /// Order consumer for the e-commerce stores' queues "eco_shopify.{store}.pedidos_down" (Ecuador).
    /// Each order (the store's JSON) is stored in QUEUE_MQ as estado '09', tipo '3', without group,
    /// with the store number as IDECOMMERCE and the order's number (order_number, else id) as IDORDER, for BandejaColasPedidosEC.
    /// </summary>
    public class DescargarColaMQPedidosEC
    {
        public Consumer consumer;
        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";

        public bool EstadoConexion => consumer != null && consumer.EstadoConexion;

        public bool downQueue(string cola, string Conexion, string Maquina, bool estado)
        {
            nombrecola = cola;
            Conex = Conexion;
            Maqui = Maquina;
            consumer = new Consumer(cola, estado);
            consumer.onMessageReceived += handleMessage;
            consumer.StartConsuming();
            return false;
        }

        public bool salir(string cola)
        {
            consumer = new Consumer(cola, true);
            return false;
        }

        public void handleMessage(byte[] message)
        {
            Nuevo(Encoding.UTF8.GetString(message), nombrecola, Conex, Maqui);
        }

        public void Nuevo(string cadena, string nombrecola, string Conexion, string Maquina)
        {
            var pedido = JObject.Parse(cadena);
            string[] partes = nombrecola.Split('.');
            string hash = Hash(cadena);
            using (var connection = new SqlConnection(Conexion))
            {
                connection.Open();
                var cmd = new SqlCommand("INSERT INTO QUEUE_MQ ([queue], fecha, txt, idqueue, estado, IDECOMMERCE, IDORDER, tipo, fechaproceso, MAQUINA, IDHASH) " +
                    "VALUES (@queue, CURRENT_TIMESTAMP, @txt, '1', '09', @IDECOMMERCE, @IDORDER, '3', CURRENT_TIMESTAMP, @MAQUINA, @IDHASH)", connection);
                cmd.Parameters.AddWithValue("@queue", nombrecola);
                cmd.Parameters.AddWithValue("@txt", cadena);
                cmd.Parameters.AddWithValue("@IDECOMMERCE", partes.Length > 2 ? partes[1] : "");
                cmd.Parameters.AddWithValue("@IDORDER", (string)(pedido["order_number"] ?? pedido["id"]) ?? "");
                cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                cmd.Parameters.AddWithValue("@IDHASH", hash);
                cmd.ExecuteNonQuery();
            }
        }

        /// <summary>IDHASH of a stored order: the MD5 of its text, in lower-case hex.</summary>
        internal static string Hash(string cadena)
        {
            using (var md5 = MD5.Create())
                return BitConverter.ToString(md5.ComputeHash(Encoding.UTF8.GetBytes(cadena))).Replace("-", "").ToLowerInvariant();
        }
    }
}
