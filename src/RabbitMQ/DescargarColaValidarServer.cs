/*
 * Reads validation messages through a ConsumerServer bound to a queue and brand code, with
 * handleMessage subscribed to its onMessageReceived event. downQueue saves the queue, connection,
 * machine, brand and prefix in fields. handleMessage decodes each message as UTF-8 and passes
 * these fields to Nuevo. Nuevo parses the text as JSON into a VALIDA_DOC_VTA_UPBE, copies order,
 * branch, series, number and document code into locals, and hashes the raw text.
 */
using System;
using System.Text;
using System.Windows.Forms;
using System.Data;
using System.Data.SqlClient;
using System.Security.Cryptography;
using Newtonsoft.Json;
using TelviZo.BusinessEntities;
using TelviZo.BusinessLogic;

using System.Net.Mail;
using System.IO;

namespace RabbitMQ
{
    public class DescargarColaValidarServer
    {
        public ConsumerServer consumer;
        public Producer producer;
        /// <summary>
        /// Returns false on every path, and failures are rethrown with only their message. The
        /// fields are assigned before subscribing so that the handler reads this queue's values.
        /// </summary>
        public bool downQueue(string cola,string Cod_Marca, string Conexion, string Maquina, string prefix, bool estado)
        {
            bool reti = false;
            try
            {
                this.nombrecola = cola;
                this.Conex = Conexion;
                this.Maqui = Maquina;
                this.cCod_Marca = Cod_Marca;
                this.vprefix = prefix;

                this.consumer = new ConsumerServer(cola, Cod_Marca, estado);
                this.consumer.onMessageReceived += handleMessage;
                this.consumer.StartConsuming();
            }
            catch (Exception exc)
            {
                throw new Exception(exc.Message);

            }

            return reti;
        }

        /// <summary>
        /// Uses the brand passed by the caller rather than the stored one, builds the consumer with
        /// true as its flag, and subscribes no handler.
        /// </summary>
        public bool salir(string cola, string Cod_Marca)
        {
            bool reti = false;

            this.consumer = new ConsumerServer(cola, Cod_Marca, true);
            return reti;
        }
        public void handleMessage(byte[] message)
        {
            // The prefix argument is vprefix, saved by downQueue.
            Nuevo(Encoding.UTF8.GetString(message), nombrecola, Conex, vprefix, Maqui);
            //save to db
        }
        public void Nuevo(string cadena, string nombrecola, string Conexion, string prefix, string Maquina)
        {
            string IDORDER = "";
            int IDSUCURSAL = 0;
            int NUMERO_SERIE = 0;
            int NUMERO_DOCUMENTO = 0;
            string CODIGO_DOCUMENTO = "";

            DocumentoVentaAsincrono_BE.VALIDA_DOC_VTA_UPBE VALIDA_DOC_VTA_UPBE = new DocumentoVentaAsincrono_BE.VALIDA_DOC_VTA_UPBE();
            // "&nbsp;" entities become spaces before parsing. A parse failure throws, and nothing
            // here catches it. A JSON "null" body gives a null object, so the field reads below
            // would throw.
            VALIDA_DOC_VTA_UPBE = JsonConvert.DeserializeObject<DocumentoVentaAsincrono_BE.VALIDA_DOC_VTA_UPBE>(cadena.Replace("&nbsp;", " "));
            IDORDER = VALIDA_DOC_VTA_UPBE.IDORDER;
            IDSUCURSAL = VALIDA_DOC_VTA_UPBE.IDSUCURSAL;
            NUMERO_SERIE = VALIDA_DOC_VTA_UPBE.NUMERO_SERIE;
            NUMERO_DOCUMENTO = VALIDA_DOC_VTA_UPBE.NUMERO_DOCUMENTO;
            CODIGO_DOCUMENTO = VALIDA_DOC_VTA_UPBE.CODIGO_DOCUMENTO;

            MD5 md5Hash = MD5.Create();
            // The hash is computed over the text before the "&nbsp;" replacement.
            string hash = GetMd5Hash(md5Hash, cadena);
        }


        /// <summary>
        /// Gives each digest byte as two lowercase hex digits, 32 characters for MD5.
        /// </summary>
        static string GetMd5Hash(MD5 md5Hash, string input)
        {
            byte[] data = md5Hash.ComputeHash(Encoding.UTF8.GetBytes(input));
            StringBuilder sBuilder = new StringBuilder();
            for (int i = 0; i < data.Length; i++)
            {
                sBuilder.Append(data[i].ToString("x2"));
            }
            return sBuilder.ToString();
        }

        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";
        private string cCod_Marca = "";
        private string vprefix = "";
    }
}
