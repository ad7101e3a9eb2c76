/*
 * Reads messages from a queue through a Consumer and stores each one in QUEUE_MQ. downQueue saves
 * the queue name, connection string and machine name in fields, then subscribes handleMessage,
 * which decodes each message as UTF-8 and passes it to Nuevo. Nuevo hashes the raw text and, for
 * the parte_entrada queue names, counts commas to read three values. It checks the hash with
 * ExisteLlaveHash, which opens a second connection while Nuevo's own is open, and inserts one row.
 * SQL errors are shown in a message box, and other errors leave Nuevo.
 */
using System;
using System.Text;
using System.Windows.Forms;
using System.Data;
using System.Data.SqlClient;
using System.Security.Cryptography;

namespace RabbitMQ
{
    public class DescargarColaMQParteEntrada
    {
        public Consumer consumer;
        public Producer producer;
        /// <summary>
        /// Returns false on every path. The fields are assigned before the consumer exists, so the
        /// handler never runs with the previous settings.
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
                // Only the message text of the failure is carried into the new Exception.
                throw new Exception(exc.Message);

            }

            return reti;
        }

        /// <summary>
        /// Replaces consumer with one built with true as its flag, subscribes nothing, and returns
        /// false.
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
        /// With fewer than 15 commas in the text, the values not reached stay empty strings and the
        /// row is still inserted.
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
            string hash = GetMd5Hash(md5Hash, cadena);
            // For any other queue name nothing is parsed, and all three values stay empty.
            if (nombrecola == "parte_entrada_slx" || nombrecola == "parte_entrada_slx_dev")
            {
                // Each colon moves posant, and each comma ends a field whose value runs from just
                // after that colon to the comma. For example, the text "a":1,"b":2, gives 1 at the
                // first comma and 2 at the second. A comma before any colon takes the text from
                // index 1.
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
                            // Stopping at the 15th comma leaves the rest of the message unscanned.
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
                    if (nombrecola == "parte_entrada_slx" || nombrecola == "parte_entrada_slx_dev")
                    {
                        // A true result means the hash was not found. A new message gets estado 09
                        // and tipo 3, and one already seen gets estado 26 and tipo 2. Both rows
                        // take fecha and fechaproceso from the server clock.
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
                    // A null machine name is stored as an empty string.
                    cmd.Parameters.AddWithValue("@MAQUINA", Maquina ?? "");
                    cmd.Parameters.AddWithValue("@IDHASH", hash);
                    cmd.ExecuteScalar();
                    connection.Close();
                }
                catch (SqlException ex)
                {
                    // A failed insert is only shown, not retried or rethrown, so that message is
                    // not stored.
                    MessageBox.Show(ex.Message);
                }
            }
        }
        /// <summary>
        /// Written by downQueue and read by handleMessage for every message.
        /// </summary>
        private string nombrecola = "";
        private string Conex = "";
        private string Maqui = "";
        /// <summary>
        /// Gives two lowercase hex digits per digest byte, 32 characters in all.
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
        /// Counts rows with this IDHASH and returns true only when the count is 0, and false
        /// otherwise.
        /// </summary>
        public bool ExisteLlaveHash(string Llave, string Conexion)
        {
            bool hashNuevo = false;

            using (SqlConnection connection = new SqlConnection(Conexion))
            {
                using (SqlCommand command = new SqlCommand("SELECT count(*) as cantidad FROM QUEUE_MQ where IDHASH=@IDHASH", connection))
                {
                    // A null key is queried as an empty string.
                    command.Parameters.AddWithValue("@IDHASH", Llave ?? "");
                    connection.Open();
                    using (SqlDataReader reader = command.ExecuteReader())
                    {

                        if (reader.HasRows)
                        {
                            // The count query returns a single row, so only one value decides the
                            // result.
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
