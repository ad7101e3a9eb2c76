/*
 * Reads store validation messages through a ConsumerTda bound to a queue, brand code and branch
 * id, with handleMessage subscribed to its event. downQueue stores queue, connection, machine,
 * brand, branch and prefix in fields. handleMessage decodes each message as UTF-8 and hands it to
 * Nuevo with these fields. Nuevo parses the JSON into a VALIDA_DOC_VTA_UPBE, creates a
 * DocumentoVentaAsincrono_BL and hashes the raw text.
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
    public class DescargarColaValidarTda
    {
        public ConsumerTda consumer;
        public Producer producer;
        /// <summary>
        /// Returns false in all cases. The brand and branch are kept so that salir can rebuild the
        /// consumer for the same store.
        /// </summary>
        public bool downQueue(string cola, string cod_marca, int idsucursal, string Conexion, string Maquina, string prefix, bool estado)
        {
            bool reti = false;
            try
            {
                this.nombrecola = cola;
                this.Conex = Conexion;
                this.Maqui = Maquina;
                this.cCod_Marca = cod_marca;
                this.pidsucursal = idsucursal;
                this.vprefix = prefix;

                this.consumer = new ConsumerTda(cola, cod_marca, idsucursal, estado);
                this.consumer.onMessageReceived += handleMessage;
                this.consumer.StartConsuming();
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
            // With no prior downQueue call, the brand is empty and the branch is 0.
            this.consumer = new ConsumerTda(cola, cCod_Marca, pidsucursal, true);
            return reti;
        }
        public void handleMessage(byte[] message)
        {
            // Brand and branch come from the fields, not from the message.
            Nuevo(Encoding.UTF8.GetString(message), cCod_Marca, pidsucursal, nombrecola, Conex, vprefix, Maqui);
        }
        public void Nuevo(string cadena, string Cod_Marca, int idsucursal, string nombrecola, string Conexion, string prefix, string Maquina)
        {
            DocumentoVentaAsincrono_BE.VALIDA_DOC_VTA_UPBE VALIDA_DOC_VTA_UPBE = new DocumentoVentaAsincrono_BE.VALIDA_DOC_VTA_UPBE();
            // "&nbsp;" is replaced by a space before parsing. The hash below is still taken over
            // the unreplaced text. Invalid JSON makes DeserializeObject throw, and nothing here
            // catches it.
            VALIDA_DOC_VTA_UPBE = JsonConvert.DeserializeObject<DocumentoVentaAsincrono_BE.VALIDA_DOC_VTA_UPBE>(cadena.Replace("&nbsp;", " "));

            DocumentoVentaAsincrono_BL VALIDA_DOC_VTA_UPBL = new DocumentoVentaAsincrono_BL();
            MD5 md5Hash = MD5.Create();
            string hash = GetMd5Hash(md5Hash, cadena);
        }


        /// <summary>
        /// Gives the MD5 digest as 32 lowercase hex characters, two per byte.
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
        private int pidsucursal = 0;
        private string vprefix = "";






    }
}
