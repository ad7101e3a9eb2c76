using System;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Net;

namespace Notificaciones
{
    public class Notificaciones
    {
        /// <summary>
        /// Sends one WhatsApp request per row of Notificaciones whose estado is 1; with no such
        /// rows nothing is sent. A null text is sent as an empty message.
        /// </summary>
        public static void Enviar(String text)
        {
            // Any failure (connection, query, or a single request) ends the whole run, so
            // recipients after the failing row get nothing, and the caller is never told.
            try
            {

                DataTable dt = new DataTable();



                //Importante @ y comillas dobles para poner la contraseña

                string conexion = System.Configuration.ConfigurationManager.AppSettings["Notificaciones_Conexion"] ?? @"Data Source=172.16.1.3;Initial Catalog=empresa_db;User Id=sa;Password=<password>;";
                string consulta = @"select * from Notificaciones where estado=1 ";

                //Se crea la conexion que necesitaremos para pasarsela a la instrucción SqlCommand
                using (SqlConnection conn = new SqlConnection(conexion))
                {

                //Se crea una instrucción SQL con la sintaxis SQL
                SqlCommand comando = new SqlCommand(consulta, conn);

                //Abrimos la conexión SQL.
                conn.Open();

                // Tenemos que buscar los datos y guardarlos en alguna estructura de datos
                //En SQL server usaremos esta clase SqlDataAdapter, que es la que mueve los datos entre el 
                //origen y la tabla nuestra
                SqlDataAdapter da = new SqlDataAdapter(comando);

                //Rellenamso nuestra tabla de datos con este comando
                da.Fill(dt);

                //Cerramos la conexión y liberamos el adaptador
                conn.Close();
                da.Dispose();
                }


                foreach (DataRow row in dt.Rows)
                {
                    // celular is appended after "+51", so it must hold the number without country
                    // code; celular and apikey go into the URL unescaped.
                    WebRequest request = WebRequest.Create((System.Configuration.ConfigurationManager.AppSettings["WhatsApp_Api"] ?? "https://api.callmebot.com") + "/whatsapp.php?phone=+51" + row["celular"].ToString() + "&text=" + Uri.EscapeDataString(text ?? "") + "&apikey=" + row["apikey"].ToString());
                    WebResponse response = request.GetResponse();
                    // Closing each response frees the connection before the next request.
                    response.Close();
                }
            }
            catch (Exception e)
            {
            }
        }
    }
}
