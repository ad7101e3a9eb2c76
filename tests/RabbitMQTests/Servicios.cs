using System;
using System.Configuration;
using System.Data;
using System.Data.SqlClient;
using System.Threading;
using RabbitMQ;
using RabbitMQ.Client;

namespace RabbitMQTests
{
    /// <summary>
    /// What the tests share: the settings of this assembly's App.config, the connection string of
    /// torberio_queue, publishing, queue counts and waiting.
    /// </summary>
    static class Servicios
    {
        public static string Ajuste(string clave) => ConfigurationManager.AppSettings[clave];

        public static string ConexionMQ => Ajuste("ConexionMQ");

        public static string Unico() => DateTime.Now.Ticks.ToString();

        public static void Publicar(string cola, string texto, string exchange = "")
        {
            using (var p = new Producer(cola, exchange))
                p.SendMessage(texto);
        }

        /// <summary>Empties the queue (declaring it) so a test sees only its own messages.</summary>
        public static void Vaciar(string cola)
        {
            using (var c = Broker.Conectar())
            using (var m = c.CreateModel())
            {
                m.QueueDeclare(cola, true, false, false, null);
                m.QueuePurge(cola);
            }
        }

        public static uint Mensajes(string cola)
        {
            using (var c = Broker.Conectar())
            using (var m = c.CreateModel())
                return m.QueueDeclarePassive(cola).MessageCount;
        }

        /// <summary>QUEUE_MQ rows of the queue whose IDORDER is given, once there are <paramref name="n"/> (10 s at most).</summary>
        public static DataTable Filas(string cola, string idorder, int n = 1)
        {
            var dt = new DataTable();
            for (int i = 0; i < 50; i++)
            {
                dt = new DataTable();
                using (var da = new SqlDataAdapter("SELECT * FROM QUEUE_MQ WHERE [queue] = @queue AND IDORDER = @IDORDER ORDER BY secuencial", ConexionMQ))
                {
                    da.SelectCommand.Parameters.AddWithValue("@queue", cola);
                    da.SelectCommand.Parameters.AddWithValue("@IDORDER", idorder);
                    da.Fill(dt);
                }
                if (dt.Rows.Count >= n) break;
                Thread.Sleep(200);
            }
            return dt;
        }

        public static bool Esperar(Func<bool> hecho)
        {
            for (int i = 0; i < 50 && !hecho(); i++)
                Thread.Sleep(200);
            return hecho();
        }
    }
}
