/*
 * Reads messages from a queue through a Consumer and stores each one as a row in QUEUE_MQ.
 * downQueue saves the queue name, connection string and machine name in fields and then subscribes
 * handleMessage to the consumer's onMessageReceived event. handleMessage decodes each message as
 * UTF-8 and passes it, with those fields, to Nuevo. Nuevo hashes the text and counts commas to
 * pull out three values. It then asks ExisteLlaveHash whether the hash is already stored and
 * inserts one row whose estado and tipo depend on the answer.
 */
using System;
using System.Text;
using System.Windows.Forms;
using System.Data;
using System.Data.SqlClient;
using System.Security.Cryptography;

namespace RabbitMQ
{
    public class DescargarColaMQGuias
    {
        public Consumer consumer;
        public Producer producer;
        /// <summary>
        /// Always returns false, so a caller learns of a failure only through the exception. The
        /// fields are set before the consumer is created, so handleMessage already sees this
        /// queue's settings when the first message arrives.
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
                // The failure is rethrown as a plain Exception that carries only the original
                // message text.
                throw new Exception(exc.Message);

            }

            return reti;
        }

        /// <summary>
        /// Stores a new Consumer built with true as its flag. It does not subscribe handleMessage
        /// to it and returns false.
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
        /// <summary>
        /// The three parsed values start empty. A message with too few commas is therefore still
        /// inserted, with empty group, IDECOMMERCE or IDORDER.
        /// </summary>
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

            string grupo = "";



            MD5 md5Hash = MD5.Create();
            // The hash covers the whole raw text, so messages that differ by a single character
            // count as different in ExisteLlaveHash.
            string hash = GetMd5Hash(md5Hash, cadena);
            if (nombrecola == "guias_slx" || nombrecola == "guias_slx_dev")
            {
                // posant tracks the latest colon, and each comma closes a field whose value is the
                // text between that colon and the comma. If the 13th comma follows "grupo":"A1",
                // the stored value is "A1" with its quotes. A comma or colon inside a value shifts
                // every later field.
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

                        if (cantidad == 13)
                        {
                            grupo = cadena.Substring(posant + 1, pos - posant - 1);
                        }
                        else if (cantidad == 14)
                        {
                            IDECOMMERCE = cadena.Substring(posant + 1, pos - posant - 1);

                        }
                        else if (cantidad == 15)
                        {
                            IDORDER = cadena.Substring(posant + 1, pos - posant - 1);
                            // The 13th, 14th and 15th commas give grupo, IDECOMMERCE and IDORDER,
                            // and the scan stops after the 15th.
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
                    if (nombrecola == "guias_slx" || nombrecola == "guias_slx_dev")
                    {
                        // ExisteLlaveHash returns true when no row holds this hash. A first-seen
                        // message gets estado 09 and tipo 3, and a repeat gets estado 26 and tipo
                        // 2.
                        if (ExisteLlaveHash(hash, Conexion))
                        {
                            Sql = " INSERT INTO QUEUE_MQ([queue],fecha,txt,idqueue,estado,IDECOMMERCE,IDORDER,tipo,fechaproceso,[group], MAQUINA,[IDHASH]) VALUES(@queue ,getdate() , @txt,'1','09',@IDECOMMERCE,@IDORDER,'3',GETDATE(),@group,@MAQUINA,@IDHASH) ";
                        }
                        else
                        {
                            Sql = " INSERT INTO QUEUE_MQ([queue],fecha,txt,idqueue,estado,IDECOMMERCE,IDORDER,tipo,fechaproceso,[group], MAQUINA,[IDHASH]) VALUES(@queue ,getdate() , @txt,'1','26',@IDECOMMERCE,@IDORDER,'2',GETDATE(),@group,@MAQUINA,@IDHASH) ";
                        }
                    }

                    cmd = new SqlCommand(Sql, connection);
                    cmd.Parameters.AddWithValue("@queue", nombrecola);
                    cmd.Parameters.AddWithValue("@txt", cadena);
                    cmd.Parameters.AddWithValue("@IDECOMMERCE", IDECOMMERCE);
                    cmd.Parameters.AddWithValue("@IDORDER", IDORDER);
                    cmd.Parameters.AddWithValue("@group", grupo);
                    cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                    cmd.Parameters.AddWithValue("@IDHASH", hash);
                    // The result is not read; the call is made only for the insert.
                    cmd.ExecuteScalar();
                    connection.Close();
                }
                catch (SqlException ex)
                {
                    // Only SqlException is caught and shown. The message is then not stored and
                    // Nuevo returns normally, while other exception types reach the caller.
                    MessageBox.Show(ex.Message);
                }
            }
        }
        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";
        /// <summary>
        /// Gives the 16-byte MD5 digest as 32 lowercase hex characters, two per byte.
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



        /// <summary>
        /// Returns true only when the count of rows with this hash is 0, and false when one or more
        /// rows already have it.
        /// </summary>
        public bool ExisteLlaveHash(string Llave, string Conexion)
        {
            bool hashNuevo = false;

            // Opens its own connection, separate from the one the caller already holds open.
            using (SqlConnection connection = new SqlConnection(Conexion))
            {
                using (SqlCommand command = new SqlCommand("SELECT count(*) as cantidad FROM QUEUE_MQ where IDHASH=@IDHASH", connection))
                {
                    command.Parameters.AddWithValue("@IDHASH", Llave ?? "");
                    connection.Open();
                    using (SqlDataReader reader = command.ExecuteReader())
                    {

                        if (reader.HasRows)
                        {
                            // COUNT(*) yields one row, so this loop runs once, and hashNuevo stays
                            // false if nothing is read.
                            while (reader.Read())
                            {

                                if (reader.GetInt32(reader.GetOrdinal("cantidad")) == 0)
                                {
                                    hashNuevo = true;
                                }
                                else
                                {
                                    hashNuevo = false;
                                }
                            }
                        }

                    }
                }
            }
            return hashNuevo;
        }


    }
}
