/*
 * Starts a ConsumerRespuesta for a queue, brand code, object and branch id, and keeps those values
 * so that salir can build a replacement. No message handler is subscribed here, so whatever is
 * done with each message is up to ConsumerRespuesta.
 */
using System;
using System.Windows.Forms;
using System.Data.SqlClient;
using System.Security.Cryptography;
using System.Net.Mail;

namespace RabbitMQ
{
    public class DescargarColaValidarRespuesta
    {
        public ConsumerRespuesta consumer;
        public Producer producer;
        public object BECola;
        public bool downQueue(string cola, string cod_marca, object BE, int idsucursal, bool estado)
        {
            bool reti = false;
            try
            {
                this.nombrecola = cola;
                this.cCod_Marca = cod_marca;
                this.pidsucursal = idsucursal;
                this.BECola = BE;

                consumer = new ConsumerRespuesta(cola, cod_marca, BE, idsucursal, estado);
                consumer.StartConsuming();
            }
            catch (Exception exc)
            {
                throw new Exception(exc.Message);

            }

            return reti;
        }

        public bool salir(string cola)
        {
            bool reti = false;
            // Reuses the brand, object and branch saved by downQueue. Before any downQueue call
            // these are an empty string, null and 0.
            consumer = new ConsumerRespuesta(cola, cCod_Marca, BECola, pidsucursal, true);
            return reti;
        }



        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";
        private string cCod_Marca = "";
        private int pidsucursal = 0;
        private string vprefix = "";






    }
}
