using System;
using System.Text;
using System.Windows.Forms;
using System.Data;
using System.Data.SqlClient;
using System.Security.Cryptography;
using Newtonsoft.Json;
using TelviZo.BusinessEntities;

namespace RabbitMQ
{
    /// <summary>
    /// Stores every sale message from the venta_asincrona queues as estado '09', tipo '3'. There is
    /// no duplicate check; the hash is only stored.
    /// </summary>
    public class DescargarColaVentas
    {
        public Consumer consumer;
        public Producer producer;
        /// <summary>
        /// The fields are set before StartConsuming because handleMessage uses them. The return
        /// value is always false.
        /// </summary>
        public bool downQueue(string cola, string Conexion, string Maquina, bool estado)
        {
            bool reti = false;
            try
            {
                this.nombrecola = cola;
                this.Conex = Conexion;
                this.Maqui = Maquina;

                this.consumer = new Consumer(cola, estado);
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

            // Replaces the consumer with one built with estado true, not started and without the
            // handler.
            this.consumer = new Consumer(cola, true);
            return reti;
        }
        public void handleMessage(byte[] message)
        {
            Nuevo(Encoding.UTF8.GetString(message), nombrecola, Conex, Maqui);
            //save to db
        }
        public void Nuevo(string cadena, string nombrecola, string Conexion, string Maquina)
        {
            string IDECOMMERCE = "";
            SqlCommand cmd;
            string Sql = "";

            string IDORDER; int personal;
            int idsucursal;
            string Identidad;


            string strconnection = Conexion;
            DocumentoVentaAsincrono_BE venta_asincrona_completa = new DocumentoVentaAsincrono_BE();
            // "&nbsp;" becomes a space before parsing, while the stored txt and hash keep the
            // original text. A parse error throws past the SqlException catch.
            venta_asincrona_completa = JsonConvert.DeserializeObject<DocumentoVentaAsincrono_BE>(cadena.Replace("&nbsp;", " "));

            // The parts are concatenated without a separator, the document code as a number (a code
            // that is none gives 0), as the store-sales tray joins a registered sale's: "03" + 1 + 10
            // gives "3110", the same as "3" + 11 + 0.
            IDORDER = (int.TryParse(venta_asincrona_completa.Codigo_Documento, out int codigo) ? codigo : 0).ToString() + venta_asincrona_completa.Numero_Serie + venta_asincrona_completa.Numero_Documento;
            personal = venta_asincrona_completa.Idpersona;
            // The machine comes from the message body, overriding the Maquina argument.
            Maquina = venta_asincrona_completa.Maquina_creacion;
            idsucursal = venta_asincrona_completa.idSucursal;
            Identidad = venta_asincrona_completa.Identidad;

            MD5 md5Hash = MD5.Create();
            string hash = GetMd5Hash(md5Hash, cadena);
            SqlConnection connection = new SqlConnection(strconnection);
            using (connection)
            {
                try
                {
                    connection.Open();
                    if (nombrecola == "venta_asincrona_slx_dev" || nombrecola == "venta_asincrona_slx")
                    {
                        Sql = " INSERT INTO QUEUE_MQ([queue],fecha,txt,idqueue,estado,IDECOMMERCE,IDORDER,tipo,idpersona,fechaproceso,MAQUINA,[IDHASH],IDMESSAGE,destination) " +
                               "VALUES(@queue ,getdate() , @txt,'1','09',@IDECOMMERCE,@IDORDER,'3',@idpersona,GETDATE(),@MAQUINA,@IDHASH,@IDMESSAGE,@destination) ";
                    }
                    cmd = new SqlCommand(Sql, connection);
                    cmd.Parameters.AddWithValue("@queue", nombrecola);
                    cmd.Parameters.AddWithValue("@txt", cadena);
                    cmd.Parameters.AddWithValue("@IDECOMMERCE", IDECOMMERCE);
                    cmd.Parameters.AddWithValue("@IDORDER", IDORDER ?? "");
                    cmd.Parameters.AddWithValue("@idpersona", personal);
                    cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                    cmd.Parameters.AddWithValue("@IDHASH", hash);
                    // IDMESSAGE receives the branch id, and destination receives Identidad.
                    cmd.Parameters.AddWithValue("@IDMESSAGE", idsucursal);
                    cmd.Parameters.AddWithValue("@destination", Identidad ?? "");
                    cmd.ExecuteScalar();
                    connection.Close();
                }
                catch (SqlException ex)
                {
                    MessageBox.Show(ex.Message);
                }
            }
        }
        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";
        static string GetMd5Hash(MD5 md5Hash, string input)
        {

            // Convert the input string to a byte array and compute the hash.
            byte[] data = md5Hash.ComputeHash(Encoding.UTF8.GetBytes(input));

            // Create a new Stringbuilder to collect the bytes
            // and create a string.
            StringBuilder sBuilder = new StringBuilder();

            // Loop through each byte of the hashed data 
            // and format each one as a hexadecimal string.
            for (int i = 0; i < data.Length; i++)
            {
                sBuilder.Append(data[i].ToString("x2"));
            }

            // Return the hexadecimal string.
            return sBuilder.ToString();
        }



    }
}
