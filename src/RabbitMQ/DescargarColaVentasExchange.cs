/*
 * Reads sale messages through a ConsumerExchange bound to a queue and brand code, with
 * handleMessage subscribed to its event. downQueue saves the queue, connection, machine and brand.
 * handleMessage decodes each message as UTF-8 and calls Nuevo. Nuevo parses the JSON into a
 * DocumentoVentaAsincrono_BE and builds an order id from document code, series and number. For the
 * two venta_asincrona queue names, it runs one SQL batch that inserts the sale with estado 09 only
 * when that queue holds no estado 09 row for the same order id.
 */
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
    public class DescargarColaVentasExchange
    {
        public ConsumerExchange consumer;
        public Producer producer;
        /// <summary>
        /// Always returns false. Fields are set before subscribing, so the handler sees this queue
        /// and connection from the first message on.
        /// </summary>
        public bool downQueue(string cola, string Conexion, string Maquina, string Cod_Marca, bool estado)
        {
            bool reti = false;
            try
            {
                this.nombrecola = cola;
                this.Conex = Conexion;
                this.Maqui = Maquina;
                this._cod_marca = Cod_Marca;

                this.consumer = new ConsumerExchange(cola, Cod_Marca, estado);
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

            // Reuses the brand saved by downQueue, builds the consumer with true as its flag, and
            // subscribes no handler.
            this.consumer = new ConsumerExchange(cola, _cod_marca, true);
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
            string IDORDER; int personal;
            int idsucursal;
            string Identidad;
            string Sql = "";


            string strconnection = Conexion;
            DocumentoVentaAsincrono_BE venta_asincrona_completa = new DocumentoVentaAsincrono_BE();
            // The parse happens before the try. A JSON error, or a null result when its fields are
            // read, therefore escapes Nuevo instead of reaching the SqlException catch.
            venta_asincrona_completa = JsonConvert.DeserializeObject<DocumentoVentaAsincrono_BE>(cadena.Replace("&nbsp;", " "));

            // The order id joins document code (as a number, 0 when it is none, as the store-sales
            // tray joins a registered sale's), series and number with no separator. For example,
            // "03" + 1 + 25 gives "3125", which is the same result as "3" + 12 + 5.
            IDORDER = (int.TryParse(venta_asincrona_completa.Codigo_Documento, out int codigo) ? codigo : 0).ToString() + venta_asincrona_completa.Numero_Serie + venta_asincrona_completa.Numero_Documento;
            personal = venta_asincrona_completa.Idpersona;
            // The machine named in the message replaces the Maquina argument, so the value from
            // downQueue is not stored.
            Maquina = venta_asincrona_completa.Maquina_creacion;
            idsucursal = venta_asincrona_completa.idSucursal;
            Identidad = venta_asincrona_completa.Identidad;

            MD5 md5Hash = MD5.Create();
            // The hash is taken over the unreplaced text and is stored, not checked; duplicates
            // are detected by order id instead.
            string hash = GetMd5Hash(md5Hash, cadena);
            SqlConnection connection = new SqlConnection(strconnection);
            using (connection)
            {
                try
                {
                    connection.Open();
                    if (nombrecola == "venta_asincrona_slx_dev" || nombrecola == "venta_asincrona_slx")
                    {
                        // The check and the insert run as one batch, and the inserted row itself
                        // has estado 09. A second message with the same IDORDER on the same queue
                        // therefore inserts nothing and raises no error. WITH(NOLOCK) lets the
                        // check read uncommitted rows.
                        Sql = "  IF NOT EXISTS(SELECT * FROM QUEUE_MQ WITH(NOLOCK) WHERE IDORDER = @IDORDER and [queue]=@queue and estado='09') ";
                        Sql += " BEGIN ";
                        Sql += "     INSERT INTO QUEUE_MQ([queue],fecha,txt,idqueue,estado,IDECOMMERCE,IDORDER,tipo,idpersona,fechaproceso,MAQUINA,[IDHASH],IDMESSAGE,destination) " +
                               "VALUES(@queue ,getdate() , @txt,'1','09',@IDECOMMERCE,@IDORDER,'3',@idpersona,GETDATE(),@MAQUINA,@IDHASH,@IDMESSAGE,@destination) ";
                        Sql += "  END ";
                    }
                    SqlCommand cmd = new SqlCommand(Sql,connection)
                    {
                        CommandTimeout = 100000000
                    };
                    cmd.Parameters.AddWithValue("@queue", nombrecola);
                    cmd.Parameters.AddWithValue("@txt", cadena);
                    cmd.Parameters.AddWithValue("@IDECOMMERCE", IDECOMMERCE);
                    cmd.Parameters.AddWithValue("@IDORDER", IDORDER ?? "");
                    cmd.Parameters.AddWithValue("@idpersona", personal);
                    cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                    cmd.Parameters.AddWithValue("@IDHASH", hash);
                    // The branch id goes into IDMESSAGE and Identidad into destination.
                    cmd.Parameters.AddWithValue("@IDMESSAGE", idsucursal);
                    cmd.Parameters.AddWithValue("@destination", Identidad ?? "");
                    // When the guard skips the insert, nothing signals it, and the result is not
                    // read.
                    cmd.ExecuteScalar();
                    connection.Close();
                }
                catch (SqlException ex)
                {
                    // Only SqlException is caught and shown, and the message is then not stored.
                    MessageBox.Show(ex.Message);
                }
            }
        }
        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";
        private string _cod_marca = "";
        /// <summary>
        /// Gives the 16-byte digest as 32 lowercase hex characters.
        /// </summary>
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
