/*
 * Reads order messages from a queue through a Consumer and inserts each one into QUEUE_MQ.
 * downQueue saves the queue name, connection string and machine name before subscribing
 * handleMessage, which decodes the bytes as UTF-8 and calls Nuevo. Nuevo hashes the text and
 * counts commas to read four values. It picks the insert by whether the closed flag is exactly
 * "0". Unlike the guide and entry queues, it makes no hash lookup, so a repeated message is
 * inserted again with the same IDHASH.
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
    public class DescargarColaMQPedidos
    {
        public Consumer consumer;
        public Producer producer;
        /// <summary>
        /// Returns false even on success. Fields are set before subscribing so the handler uses
        /// this queue's settings.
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

        /// <summary>
        /// Stores a new Consumer built with true as its flag, without a handler, and returns false.
        /// </summary>
        public bool salir(string cola)
        {
            bool reti = false;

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
            SqlCommand cmd;
            string Sql = "";


            string strconnection = Conexion;
            int pos = 0;
            int posant = 0;
            int cantidad = 0;
            string IDORDER = "";
            string IDECOMMERCE = "";

            string personal = "";
            string WEB_CLOSED = "";



            string hash;
            // The using block disposes the MD5 instance once the hash is taken.
            using (MD5 md5Hash = MD5.Create())
            {
                hash = GetMd5Hash(md5Hash, cadena);
            }
            if (nombrecola == "pedidos_down_dev" || nombrecola == "pedidos_down")
            {
                // The value of each field is the text between the latest colon and the next comma.
                // Commas 1, 2, 12 and 16 give IDECOMMERCE, IDORDER, personal and WEB_CLOSED, and
                // the scan stops at the 16th.
                for (int index = 0; index < cadena.Length; index++)
                {


                    if (cadena.Substring(index, 1) == ":")
                    {
                        posant = index;


                    }
                    if (cadena.Substring(index, 1) == ",")
                    {
                        pos = index;
                        cantidad = cantidad + 1;

                        if (cantidad == 1)
                        {
                            IDECOMMERCE = cadena.Substring(posant + 1, pos - posant - 1);
                        }
                        else if (cantidad == 2)
                        {
                            IDORDER = cadena.Substring(posant + 1, pos - posant - 1);

                        }
                        else if (cantidad == 12)
                        {
                            personal = cadena.Substring(posant + 1, pos - posant - 1);
                        }
                        else if (cantidad == 16)
                        {
                            WEB_CLOSED = cadena.Substring(posant + 1, pos - posant - 1);
                            break;
                        }

                    }
                }
            }

            SqlConnection connection = new SqlConnection(strconnection);
            using (connection)
            {
                try
                {
                    connection.Open();
                    if (nombrecola == "pedidos_down_dev" || nombrecola == "pedidos_down")
                    {
                        // The comparison is exact. A quoted "0" keeps its quotes and goes to the
                        // else branch, and so does a message with fewer than 16 commas, since
                        // WEB_CLOSED then stays empty. "0" gives estado 26, tipo 5 and a
                        // fechaproceso, while the else branch gives estado 09 and tipo 3 with no
                        // fechaproceso.
                        if (WEB_CLOSED == "0")
                        {
                            Sql = " INSERT INTO QUEUE_MQ([queue],fecha,txt,idqueue,estado,IDECOMMERCE,IDORDER,tipo,idpersona,fechaproceso,MAQUINA,[IDHASH]) VALUES(@queue ,getdate() , @txt,'1','26',@IDECOMMERCE,@IDORDER,'5',@idpersona,GETDATE(),@MAQUINA,@IDHASH) ";
                        }
                        else
                        {
                            Sql = " INSERT INTO QUEUE_MQ([queue],fecha,txt,idqueue,estado,IDECOMMERCE,IDORDER,tipo,idpersona,MAQUINA,[IDHASH]) VALUES(@queue ,getdate() , @txt,'1','09',@IDECOMMERCE,@IDORDER,'3',@idpersona,@MAQUINA,@IDHASH) ";
                        }
                    }

                    cmd = new SqlCommand(Sql, connection);
                    cmd.Parameters.AddWithValue("@queue", nombrecola);
                    cmd.Parameters.AddWithValue("@txt", cadena);
                    cmd.Parameters.AddWithValue("@IDECOMMERCE", IDECOMMERCE);
                    cmd.Parameters.AddWithValue("@IDORDER", IDORDER);
                    // personal goes into idpersona as the parsed text, not as a number.
                    cmd.Parameters.AddWithValue("@idpersona", personal);
                    cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                    cmd.Parameters.AddWithValue("@IDHASH", hash);
                    cmd.ExecuteScalar();
                    connection.Close();
                }
                catch (SqlException ex)
                {
                    // Only SqlException is caught and shown. The message is not stored, and other
                    // exceptions reach the caller.
                    MessageBox.Show(ex.Message);
                }
            }
        }
        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";
        /// <summary>
        /// Gives the MD5 digest as 32 lowercase hex characters.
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
