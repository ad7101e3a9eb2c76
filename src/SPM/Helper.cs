/*
 * Turns pipe-separated invoice text files into rows of a two-table DataSet and hands them to the
 * business layer for saving, with simple file logging around each step. DefineDatasetSUNAT builds
 * the schema; CargaLaFacturaTxtAlDataSet fills it from one file and then calls GuardarDocBD, which
 * copies each row into HDocumentoBE and DDocumentoBE objects and saves them through HDocumentoBL
 * and DDocumentoBL. EscribeArchSal appends progress and error lines to the file named by FileLog,
 * while WriteToLog writes error blocks to a per-day file in a configured folder. IniciarProceso
 * blocks while a FileSystemWatcher waits for a new .txt file, using the static _continue flag it
 * shares with OnCreated. The nested classes hold guide data: a header, one transport part and a
 * list of item lines.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.ServiceModel;
using System.Text;
using iTextSharp.text;
using iTextSharp.text.pdf;
using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting;
using System.Drawing.Printing;
using BRITELIX;
using SPMBL;
using System.Security.Cryptography.Xml;
using System.IO.Compression;
using System.Security.Cryptography.X509Certificates;

namespace SPM
{
    public class Helper
    {
        private string FileConfig = "FileConfig.txt";
        private string strCertificado = "";
        /// <summary>
        /// Relative file name, so the log is created or appended in the process's current working
        /// directory; being public static, a new value applies to every instance at once.
        /// </summary>
        public static string FileLog = "FileLog.txt";
        public Helper()
        {
        }
        /// <summary>
        /// Static stop flag shared by every Helper instance: IniciarProceso loops while it is true
        /// and OnCreated sets it to false. Nothing in this class sets it back to true, so after the
        /// first detected file a later call to IniciarProceso leaves its loop on the first check.
        /// </summary>
        private static bool _continue = true;
        /// <summary>
        /// Blocks the calling thread until a .txt file is created directly in the watched folder,
        /// then stops watching and waits for a key press on the console. It only reports the event;
        /// the new file is not read here.
        /// </summary>
        public void IniciarProceso()
        {
            FileSystemWatcher watcher = new FileSystemWatcher();

            // Setting Path to a directory that does not exist throws ArgumentException, so this
            // folder must exist before the method runs.
            watcher.Path = @"C:\users\operador\";
            // Together with IncludeSubdirectories set to false, only text files created in this
            // folder itself raise Created; files in subfolders are ignored.
            watcher.Filter = "*.txt";

            watcher.IncludeSubdirectories = false;

            watcher.Created += new FileSystemEventHandler(OnCreated);

            // Events start only from here on, and Created runs on a thread-pool thread, not on the
            // thread that loops below.
            watcher.EnableRaisingEvents = true;

            // The flag is checked once per second, so the loop ends up to about a second after
            // OnCreated runs, printing one status line per pass.
            while (_continue)
            {
                Console.WriteLine("Monitoreando... ");
                System.Threading.Thread.Sleep(1000);
            }

            watcher.EnableRaisingEvents = false;
            // Removal works with a new delegate instance because delegate removal matches on
            // target and method, not on the delegate object.
            watcher.Created -= new FileSystemEventHandler(OnCreated);
            watcher.Dispose();

            // Waits for one key and does not echo it, so the console stays open after the result
            // is printed.
            System.Console.ReadKey(true);
        }

        /// <summary>
        /// Created handler: prints the new file's name and clears the shared flag. If several files
        /// appear before the loop notices, each prints its name and each just sets the flag to
        /// false again.
        /// </summary>
        public void OnCreated(object sender, FileSystemEventArgs e)
        {
            Console.WriteLine("Se ha encontrado el archivo '{0}'", e.Name);
            _continue = false;
        }

        /// <summary>
        /// Appends one line to ArchSal, creating the file if it does not exist. Opening the
        /// FileStream sits outside the try, so a missing folder or locked file throws to the
        /// caller, while a failed WriteLine is dropped silently. Closing the writer first flushes
        /// its buffer into the stream; the stream is closed after it.
        /// </summary>
        public void EscribeArchSal(string ArchSal, string Mensaje)
        {
            FileStream lobjSalida = new FileStream(ArchSal, FileMode.Append, FileAccess.Write);
            StreamWriter lobjSalidaWriter = new StreamWriter(lobjSalida);
            try
            {
                lobjSalidaWriter.WriteLine(Mensaje);
            }
            catch
            {
            }
            lobjSalidaWriter.Close();
            lobjSalida.Close();
        }

        #region[Funciones Generar XML]

        /// <summary>
        /// Builds the empty two-table schema that CargaLaFacturaTxtAlDataSet fills by table index:
        /// FacturaG (header) first, FacturaD (items) second, so this order must not change. Columns
        /// added without a type hold strings; the amount columns are Double, cFechaEmision is
        /// DateTime, and Porc_Impuesto and IMPORTE_ICBPER are Decimal, so text stored in them is
        /// converted on assignment and rejected if it does not parse.
        /// </summary>
        public DataSet DefineDatasetSUNAT()
        {
            //definimos las tablas del dataset
            DataSet dsFactura = new DataSet("Factura");
            // Header table; the text loader fills only part of it, and columns such as
            // cNroReferencia, Porc_Impuesto and observaciones stay DBNull after a load.
            DataTable dtFacturaG = new DataTable("FacturaG");
            dtFacturaG.Columns.Add("IDDocumento");
            dtFacturaG.Columns.Add("cNroReferencia");
            dtFacturaG.Columns.Add("cFechaEmision", System.Type.GetType("System.DateTime"));
            dtFacturaG.Columns.Add("vcFirmaDigital");
            dtFacturaG.Columns.Add("vcFR_SIG");
            dtFacturaG.Columns.Add("vcRazonSocialEmisor");
            dtFacturaG.Columns.Add("vcNombreComercialEmisor");
            dtFacturaG.Columns.Add("cRucEmisor");
            dtFacturaG.Columns.Add("cTipoDocumentoEmisor");
            dtFacturaG.Columns.Add("cNumeroDocumento");
            dtFacturaG.Columns.Add("cCodigoTipoNota");
            dtFacturaG.Columns.Add("vcRucAdquiriente");
            dtFacturaG.Columns.Add("cTipoDocumentoAdquiriente");
            dtFacturaG.Columns.Add("vcRazonSocialAdquiriente");
            dtFacturaG.Columns.Add("vcMotivoSustento");
            dtFacturaG.Columns.Add("cCodigoTipoMontoGravado");
            dtFacturaG.Columns.Add("vcMontoGravado", System.Type.GetType("System.Double"));
            dtFacturaG.Columns.Add("vcIGV", System.Type.GetType("System.Double"));
            dtFacturaG.Columns.Add("cCodigoTipoMontoInafecto");
            dtFacturaG.Columns.Add("vcMontoInafecto", System.Type.GetType("System.Double"));
            dtFacturaG.Columns.Add("cCodigoTipoMontoExonerado");
            dtFacturaG.Columns.Add("vcMontoExonerado", System.Type.GetType("System.Double"));
            dtFacturaG.Columns.Add("cCodigoTipoMontoGratuito");
            dtFacturaG.Columns.Add("vcMontoGratuito", System.Type.GetType("System.Double"));
            dtFacturaG.Columns.Add("vcImporteTotal", System.Type.GetType("System.Double"));
            dtFacturaG.Columns.Add("vcSerieNumeroDocumentoModifica");
            dtFacturaG.Columns.Add("vcTipoDocumentoModifica");
            dtFacturaG.Columns.Add("cTipoMoneda");
            dtFacturaG.Columns.Add("cVersionUBL");
            dtFacturaG.Columns.Add("cVersionEstructuraDocumento");
            dtFacturaG.Columns.Add("vcNomArchivo");
            dtFacturaG.Columns.Add("vcDireccionAdquiriente");
            dtFacturaG.Columns.Add("vcOtrosCargos");
            dtFacturaG.Columns.Add("cCodigoTipoMontoDescuento");
            dtFacturaG.Columns.Add("vcMontoDescuento", System.Type.GetType("System.Double"));
            dtFacturaG.Columns.Add("cUbigeo");
            dtFacturaG.Columns.Add("nTipCam");
            dtFacturaG.Columns.Add("Porc_Impuesto", System.Type.GetType("System.Decimal"));
            dtFacturaG.Columns.Add("vcOrdenCompra");
            dtFacturaG.Columns.Add("flagAutorizado");
            dtFacturaG.Columns.Add("NUMERO_RESOLUCION_SUNAT");
            dtFacturaG.Columns.Add("MontoLetra");
            dtFacturaG.Columns.Add("IMPORTE_ICBPER", System.Type.GetType("System.Decimal"));
            dtFacturaG.Columns.Add("FlagTransferenciaGratuita");
            dtFacturaG.Columns.Add("formaPagoDias");
            dtFacturaG.Columns.Add("observaciones");



            // Item table; codigoGS1, FlagTransferenciaGratuitaD, flag_inafecto and IMPORTE_ICBPER
            // are not filled by the text loader and stay DBNull.
            DataTable dtFacturaD = new DataTable("FacturaD");
            dtFacturaD.Columns.Add("IDDetalle");
            dtFacturaD.Columns.Add("cOrdenItem");
            dtFacturaD.Columns.Add("vcDescripcionItem");
            dtFacturaD.Columns.Add("cUnidadMedida");
            dtFacturaD.Columns.Add("vcCantidadItem");
            dtFacturaD.Columns.Add("vcValorVentaUnitarioSigv", System.Type.GetType("System.Double"));
            dtFacturaD.Columns.Add("cTipoPrecio");
            dtFacturaD.Columns.Add("vcValorUnitario", System.Type.GetType("System.Double"));
            dtFacturaD.Columns.Add("vcValorVentaItemCigv", System.Type.GetType("System.Double"));
            dtFacturaD.Columns.Add("vcMontoTributoLinea", System.Type.GetType("System.Double"));
            dtFacturaD.Columns.Add("vcMontoTributoLinea2", System.Type.GetType("System.Double"));
            dtFacturaD.Columns.Add("cCodigoRazonTributo");
            dtFacturaD.Columns.Add("cCodigoTributo");
            dtFacturaD.Columns.Add("cNombreTributo");
            dtFacturaD.Columns.Add("cCodigoTributoInternacional");
            dtFacturaD.Columns.Add("bIndicaDescuentoItem");
            dtFacturaD.Columns.Add("vcMontoDescuentoItem");
            dtFacturaD.Columns.Add("cCodigoTributo2");
            dtFacturaD.Columns.Add("cNombreTributo2");
            dtFacturaD.Columns.Add("cCodigoTributoInternacional2");
            dtFacturaD.Columns.Add("vcMontoTributo2", System.Type.GetType("System.Double"));
            dtFacturaD.Columns.Add("cCodigoTributo3");
            dtFacturaD.Columns.Add("cNombreTributo3");
            dtFacturaD.Columns.Add("cCodigoTributoInternacional3");
            dtFacturaD.Columns.Add("vcMontoTributo3", System.Type.GetType("System.Double"));
            dtFacturaD.Columns.Add("codigoGS1");
            dtFacturaD.Columns.Add("FlagTransferenciaGratuitaD");
            dtFacturaD.Columns.Add("flag_inafecto", System.Type.GetType("System.String"));
            dtFacturaD.Columns.Add("IMPORTE_ICBPER", System.Type.GetType("System.Decimal"));


            dsFactura.Tables.Add(dtFacturaG);
            dsFactura.Tables.Add(dtFacturaD);

            return dsFactura;

        }
        /// <summary>
        /// Reads a pipe-separated invoice file into dsFactura and then saves the invoice through
        /// GuardarDocBD. The data set must come from DefineDatasetSUNAT, because rows are added by
        /// index: Tables[0] is the header and Tables[1] is the items. Any exception, including a
        /// short line, a value that cannot be converted into a Double column, or a failure while
        /// saving, is written to FileLog. In that case the method returns an empty DataSet instead
        /// of throwing.
        /// </summary>
        public DataSet CargaLaFacturaTxtAlDataSet(string ArchivoTxt, DataSet dsFactura)
        {
            // Stays an empty DataSet unless GuardarDocBD returns, which is how a caller can tell
            // that the load failed.
            DataSet dsRetorno = new DataSet();
            StreamReader streamReader = null;
            try
            {
                // Logs the file name before opening it; the file is then read as ISO-8859-1, so
                // accented text saved as UTF-8 would come out as two wrong characters per letter.
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "    Lee el archivo  " + ArchivoTxt);
                //Leer Archivo
                streamReader = new StreamReader(ArchivoTxt, Encoding.GetEncoding("iso-8859-1"));
                string sLinea = "";
                int Contador = 0;
                string[] Cabecera = null;
                string[] Detalle = null;

                // Lines are split on '|' with no quoting, so a field containing a pipe shifts
                // every later field by one position.
                while ((sLinea = streamReader.ReadLine()) != null)
                {
                    Cabecera = sLinea.Split('|');

                    Contador++;

                    if (Contador == 1)
                    {
                        //cargamos la cabecera de la factura
                        DataRow drFacturaG = dsFactura.Tables[0].NewRow();
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "    Carga datos a tabla FacturaG");

                        // Fixed to 1 for every file; GuardarDocBD converts it with
                        // Convert.ToInt32, so each header is saved with IDDocumento 1.
                        drFacturaG["IDDocumento"] = "1";
                        // The issue date is the day the file is loaded, not a field of the file.
                        // The short date string is converted back into the DateTime column, so the
                        // stored value has a midnight time part.
                        drFacturaG["cFechaEmision"] = DateTime.Now.ToShortDateString();
                        drFacturaG["vcFirmaDigital"] = Cabecera[2];
                        drFacturaG["vcFR_SIG"] = Cabecera[3];
                        drFacturaG["vcRazonSocialEmisor"] = Cabecera[4];
                        drFacturaG["vcNombreComercialEmisor"] = Cabecera[5];
                        drFacturaG["cRucEmisor"] = Cabecera[6];
                        drFacturaG["cTipoDocumentoEmisor"] = Cabecera[7];
                        drFacturaG["cNumeroDocumento"] = Cabecera[8];
                        drFacturaG["cCodigoTipoNota"] = Cabecera[9];
                        drFacturaG["vcRucAdquiriente"] = Cabecera[10];
                        drFacturaG["cTipoDocumentoAdquiriente"] = Cabecera[11];
                        drFacturaG["vcRazonSocialAdquiriente"] = Cabecera[12];
                        drFacturaG["vcMotivoSustento"] = Cabecera[13];
                        drFacturaG["cCodigoTipoMontoGravado"] = Cabecera[14];
                        // First Double column: the text is converted on assignment, so a field
                        // that does not parse as a number throws and aborts the whole file, header
                        // and items alike.
                        drFacturaG["vcMontoGravado"] = Cabecera[15];
                        drFacturaG["cCodigoTipoMontoInafecto"] = Cabecera[16];
                        drFacturaG["vcMontoInafecto"] = Cabecera[17];
                        drFacturaG["cCodigoTipoMontoExonerado"] = Cabecera[18];
                        drFacturaG["vcMontoExonerado"] = Cabecera[19];
                        drFacturaG["cCodigoTipoMontoGratuito"] = Cabecera[20];
                        drFacturaG["vcMontoGratuito"] = Cabecera[21];
                        drFacturaG["vcImporteTotal"] = Cabecera[22];
                        drFacturaG["vcSerieNumeroDocumentoModifica"] = Cabecera[23];
                        drFacturaG["vcTipoDocumentoModifica"] = Cabecera[24];
                        drFacturaG["cTipoMoneda"] = Cabecera[25];
                        drFacturaG["cVersionUBL"] = Cabecera[26];
                        drFacturaG["cVersionEstructuraDocumento"] = Cabecera[27];

                        // AppSettings["TXT"] must be present: a missing key gives null and
                        // ToString throws, which is caught like any other load error.
                        string PathTxt = ConfigurationSettings.AppSettings["TXT"].ToString() + "\\";
                        // Derives the name without folder or extension. Example: ArchivoTxt
                        // D:\txt\F001-1.txt with TXT set to D:\txt gives D:\txt\F001-1, then
                        // F001-1. Every ".txt" in the path is removed, and the folder prefix only
                        // goes if it matches TXT exactly, including case; otherwise the full path
                        // is stored.
                        string NomArchivo = ArchivoTxt.Replace(".txt", "").Trim().Replace(PathTxt, "").Trim();
                        drFacturaG["vcNomArchivo"] = NomArchivo;

                        drFacturaG["vcDireccionAdquiriente"] = Cabecera[45];
                        drFacturaG["vcOtrosCargos"] = Cabecera[46];
                        drFacturaG["cCodigoTipoMontoDescuento"] = Cabecera[55];
                        drFacturaG["vcMontoDescuento"] = Cabecera[56];
                        // Same constant for every file, not read from any field.
                        drFacturaG["cUbigeo"] = "150103";
                        // Trimmed so trailing spaces do not reach GuardarDocBD, which maps "0" and
                        // "" to zero and parses anything else as a decimal.
                        drFacturaG["nTipCam"] = Cabecera[58].Trim();
                        dsFactura.Tables[0].Rows.Add(drFacturaG);

                        //la primera linea tambien trae el primer item
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          string D = streamReader.ReadLine(); ");
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          string[] Detalle = G.Split('|') ");
                        Detalle = sLinea.Split('|');
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          DataRow drFacturaD = dtFacturaD.NewRow(); ");
                        DataRow drFacturaD = dsFactura.Tables[1].NewRow();
                        // Field 28 is later converted with Convert.ToInt32, so a non-numeric value
                        // fails at save time, not here.
                        drFacturaD["IDDetalle"] = Detalle[28];
                        drFacturaD["cOrdenItem"] = Detalle[29];
                        drFacturaD["vcDescripcionItem"] = Detalle[30];
                        drFacturaD["vcCantidadItem"] = Detalle[31];
                        drFacturaD["cUnidadMedida"] = Detalle[32];
                        drFacturaD["vcValorUnitario"] = Detalle[33];
                        drFacturaD["vcValorVentaUnitarioSigv"] = Detalle[34];
                        drFacturaD["cTipoPrecio"] = Detalle[35];
                        drFacturaD["vcValorVentaItemCigv"] = Detalle[36];
                        drFacturaD["vcMontoTributoLinea"] = Detalle[37];
                        drFacturaD["vcMontoTributoLinea2"] = Detalle[38];
                        drFacturaD["cCodigoRazonTributo"] = Detalle[39];
                        drFacturaD["cCodigoTributo"] = Detalle[40];
                        drFacturaD["cNombreTributo"] = Detalle[41];
                        drFacturaD["cCodigoTributoInternacional"] = Detalle[42];
                        drFacturaD["bIndicaDescuentoItem"] = Detalle[43];
                        drFacturaD["vcMontoDescuentoItem"] = Detalle[44];
                        // Fields 45 and 46 belong to the header, so the item mapping jumps from 44
                        // to 47.
                        drFacturaD["cCodigoTributo2"] = Detalle[47];
                        drFacturaD["cNombreTributo2"] = Detalle[48];
                        drFacturaD["cCodigoTributoInternacional2"] = Detalle[49];
                        drFacturaD["vcMontoTributo2"] = Detalle[50];
                        drFacturaD["cCodigoTributo3"] = Detalle[51];
                        drFacturaD["cNombreTributo3"] = Detalle[52];
                        drFacturaD["cCodigoTributoInternacional3"] = Detalle[53];
                        drFacturaD["vcMontoTributo3"] = Detalle[54];
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          Carga datos a tabla FacturaD Articulo: " + Detalle[28]);
                        dsFactura.Tables[1].Rows.Add(drFacturaD);
                    }
                    else
                    {
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          string D = streamReader.ReadLine(); ");
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          string[] Detalle = G.Split('|') ");
                        // Each later line is one item and needs at least 55 fields (up to index
                        // 54) unless field 0 is blank.
                        Detalle = sLinea.Split('|');
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          DataRow drFacturaD = dtFacturaD.NewRow(); ");
                        DataRow drFacturaD = dsFactura.Tables[1].NewRow();
                        // Lines whose first field is blank or whitespace are skipped; an empty
                        // line splits into a single empty field, so trailing blank lines are
                        // ignored instead of failing on Detalle[28].
                        if (Detalle[0].Trim() != "")
                        {
                            drFacturaD["IDDetalle"] = Detalle[28];
                            drFacturaD["cOrdenItem"] = Detalle[29];
                            drFacturaD["vcDescripcionItem"] = Detalle[30];
                            drFacturaD["vcCantidadItem"] = Detalle[31];
                            drFacturaD["cUnidadMedida"] = Detalle[32];
                            drFacturaD["vcValorUnitario"] = Detalle[33];
                            drFacturaD["vcValorVentaUnitarioSigv"] = Detalle[34];
                            drFacturaD["cTipoPrecio"] = Detalle[35];
                            drFacturaD["vcValorVentaItemCigv"] = Detalle[36];
                            drFacturaD["vcMontoTributoLinea"] = Detalle[37];
                            drFacturaD["vcMontoTributoLinea2"] = Detalle[38];
                            drFacturaD["cCodigoRazonTributo"] = Detalle[39];
                            drFacturaD["cCodigoTributo"] = Detalle[40];
                            drFacturaD["cNombreTributo"] = Detalle[41];
                            drFacturaD["cCodigoTributoInternacional"] = Detalle[42];
                            drFacturaD["bIndicaDescuentoItem"] = Detalle[43];
                            drFacturaD["vcMontoDescuentoItem"] = Detalle[44];
                            drFacturaD["cCodigoTributo2"] = Detalle[47];
                            drFacturaD["cNombreTributo2"] = Detalle[48];
                            drFacturaD["cCodigoTributoInternacional2"] = Detalle[49];
                            drFacturaD["vcMontoTributo2"] = Detalle[50];
                            drFacturaD["cCodigoTributo3"] = Detalle[51];
                            drFacturaD["cNombreTributo3"] = Detalle[52];
                            drFacturaD["cCodigoTributoInternacional3"] = Detalle[53];
                            drFacturaD["vcMontoTributo3"] = Detalle[54];
                            EscribeArchSal(FileLog, DateTime.Now.ToString() + "          Carga datos a tabla FacturaD Articulo: " + Detalle[28]);
                            dsFactura.Tables[1].Rows.Add(drFacturaD);
                        }
                        // Logged for skipped lines as well, so the count of this message is the
                        // number of lines after the first, not the number of items added.
                        EscribeArchSal(FileLog, DateTime.Now.ToString() + "          dtFacturaD.Rows.Add(drFacturaD) ");
                    }

                }
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "          streamReader.Close(); ");
                // Closed before saving so the text file is no longer held open while the database
                // work runs.
                streamReader.Close();
                // The save runs only after every line loaded without error; any exception above
                // skips it, so a load error means nothing from this file is saved. Its result
                // becomes the return value.
                dsRetorno = GuardarDocBD(dsFactura.Tables[0], dsFactura.Tables[1]);
            }
            catch (Exception Ex)
            {
                // The reader is null if its constructor threw; if it was already closed before
                // GuardarDocBD failed, closing it again has no effect.
                if (streamReader != null)
                {
                    streamReader.Close();
                }
                // Only Ex.Message is logged, not the stack trace or any inner exception.
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "   ");
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "   ---------------------------------------------------------------");
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "   ERROR AL TRATAR DE CARGAR LA FACTURA TXT A EL DATASE TXT");
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "   " + Ex.Message);
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "   ---------------------------------------------------------------");
                EscribeArchSal(FileLog, DateTime.Now.ToString() + "   ");
            }
            // Written after success and failure alike.
            EscribeArchSal(FileLog, DateTime.Now.ToString() + "    Termina Carga el dsFacturaTXT..");

            // Either GuardarDocBD's result or the empty DataSet created at the start.
            return dsRetorno;
        }
        /// <summary>
        /// Appends one error block to a per-day file in the DUKELog folder, creating the folder if
        /// needed; the parameters, in order, are written on the Desde, Error, Sistema and Evento
        /// lines. Being static, it needs no Helper instance.
        /// </summary>
        public static void WriteToLog(string StrToysFrmName, string strToysErrDesc, string strToysSysname, string strToysErrEvent)
        {
            if (!Directory.Exists(ConfigurationSettings.AppSettings["DUKELog"]))
            {
                Directory.CreateDirectory(ConfigurationSettings.AppSettings["DUKELog"]);
            }
            string strPath = ConfigurationSettings.AppSettings["DUKELog"];
            string letra = @"\";

            StreamWriter sObj;
            string strpg;
            // In the format dd\MM\yyyy each backslash escapes the next character, so it yields a
            // two-digit day, the letter M, the month without a leading zero, the letter y and a
            // year of at least three digits; Replace finds no slash to remove. The name changes
            // each day.
            strpg = strPath + letra + DateTime.Today.Date.ToString("dd\\MM\\yyyy").Replace("/", "") + ".txt";
            // AppendText creates the file when absent and appends otherwise, so all calls on the
            // same day share one file.
            sObj = File.AppendText(strpg);
            sObj.WriteLine("                                                             ");
            sObj.WriteLine("                                                             ");
            sObj.WriteLine("---------------Error Informacion Inicio ---------------");
            // String concatenation treats a null value as empty, so a missing AppName key prints
            // an empty name.
            sObj.WriteLine("#Software:" + ConfigurationSettings.AppSettings["AppName"]);
            sObj.WriteLine("#Fecha  :  " + System.DateTime.Now);
            sObj.WriteLine("Sistema :  " + strToysSysname);
            sObj.WriteLine("Desde :  " + StrToysFrmName);
            sObj.WriteLine("Evento:  " + strToysErrEvent);
            sObj.WriteLine("Error :  " + strToysErrDesc);
            sObj.WriteLine("---------------Error Informacion Fin---------------");
            sObj.WriteLine("                                                             ");
            sObj.WriteLine("                                                             ");
            sObj.Close();


        }


        /// <summary>
        /// Maps the header and item rows into business entities and saves each header through
        /// fnInsUpdHDocumento, then each item through fnInsUpdDDocumento. Each item's result is
        /// collected in lResultado. The returned DataSet holds only two empty tables, FacturaG and
        /// FacturaD.
        /// </summary>
        public DataSet GuardarDocBD(DataTable dtFactura, DataTable dtFacturaDet)
        {
            // One header object and one item object are reused for every row, so each row
            // overwrites the previous values before it is saved.
            HDocumentoBE objHDocumentoBE = new HDocumentoBE();
            DDocumentoBE objDDocumentoBE = new DDocumentoBE();

            HDocumentoBL objHDocumentoBL = new HDocumentoBL();
            DDocumentoBL objDDocumentoBL = new DDocumentoBL();

            DataSet dsFactura = new DataSet();
            DataTable dtFacturaG = new DataTable("FacturaG");
            DataTable dtFacturaD = new DataTable("FacturaD");
            // With one header row, as CargaLaFacturaTxtAlDataSet produces, exactly one header is
            // saved; with several, each is saved in turn.
            foreach (DataRow dr in dtFactura.Rows)
            {
                // Convert.ToInt32 of the text; a non-numeric or empty IDDocumento throws out of
                // this method before anything is saved.
                objHDocumentoBE.IDDocumento = Convert.ToInt32(dr["IDDocumento"].ToString());
                // The DateTime column is turned back into text in the current culture's format,
                // time part included.
                objHDocumentoBE.cFechaEmision = dr["cFechaEmision"].ToString();
                objHDocumentoBE.vcFirmaDigital = dr["vcFirmaDigital"].ToString();
                objHDocumentoBE.vcFR_SIG = dr["vcFR_SIG"].ToString();
                objHDocumentoBE.vcRazonSocialEmisor = dr["vcRazonSocialEmisor"].ToString();
                objHDocumentoBE.vcNombreComercialEmisor = dr["vcNombreComercialEmisor"].ToString();
                objHDocumentoBE.cRucEmisor = dr["cRucEmisor"].ToString();
                objHDocumentoBE.cTipoDocumentoEmisor = dr["cTipoDocumentoEmisor"].ToString();
                objHDocumentoBE.cNumeroDocumento = dr["cNumeroDocumento"].ToString();
                objHDocumentoBE.cCodigoTipoNota = dr["cCodigoTipoNota"].ToString();
                objHDocumentoBE.vcRucAdquiriente = dr["vcRucAdquiriente"].ToString();
                objHDocumentoBE.cTipoDocumentoAdquiriente = dr["cTipoDocumentoAdquiriente"].ToString();
                objHDocumentoBE.vcRazonSocialAdquiriente = dr["vcRazonSocialAdquiriente"].ToString();
                objHDocumentoBE.vcMotivoSustento = dr["vcMotivoSustento"].ToString();
                objHDocumentoBE.cCodigoTipoMontoGravado = dr["cCodigoTipoMontoGravado"].ToString();
                objHDocumentoBE.vcMontoGravado = dr["vcMontoGravado"].ToString();
                objHDocumentoBE.cCodigoTipoMontoInafecto = dr["cCodigoTipoMontoInafecto"].ToString();
                objHDocumentoBE.vcMontoInafecto = dr["vcMontoInafecto"].ToString();
                objHDocumentoBE.cCodigoTipoMontoExonerado = dr["cCodigoTipoMontoExonerado"].ToString();
                objHDocumentoBE.vcMontoExonerado = dr["vcMontoExonerado"].ToString();
                objHDocumentoBE.cCodigoTipoMontoGratuito = dr["cCodigoTipoMontoGratuito"].ToString();
                objHDocumentoBE.vcMontoGratuito = dr["vcMontoGratuito"].ToString();
                objHDocumentoBE.vcImporteTotal = dr["vcImporteTotal"].ToString();
                objHDocumentoBE.vcSerieNumeroDocumentoModifica = dr["vcSerieNumeroDocumentoModifica"].ToString();
                objHDocumentoBE.vcTipoDocumentoModifica = dr["vcTipoDocumentoModifica"].ToString();
                objHDocumentoBE.cTipoMoneda = dr["cTipoMoneda"].ToString();
                objHDocumentoBE.cVersionUBL = dr["cVersionUBL"].ToString();
                objHDocumentoBE.cVersionEstructuraDocumento = dr["cVersionEstructuraDocumento"].ToString();
                // Creation, email and process dates are all set to the moment of saving, not taken
                // from the row.
                objHDocumentoBE.dtFechaCreacion = System.DateTime.Now;
                objHDocumentoBE.dtFechaEnvioEMail = System.DateTime.Now;
                objHDocumentoBE.dtFechaProceso = System.DateTime.Now;
                objHDocumentoBE.vcNomArchivo = dr["vcNomArchivo"].ToString();

                objHDocumentoBE.vcDireccionAdquiriente = dr["vcDireccionAdquiriente"].ToString();
                objHDocumentoBE.vcOtrosCargos = dr["vcOtrosCargos"].ToString();
                objHDocumentoBE.cCodigoTipoMontoDescuento = dr["cCodigoTipoMontoDescuento"].ToString();
                objHDocumentoBE.vcMontoDescuento = dr["vcMontoDescuento"].ToString();
                objHDocumentoBE.cUbigeo = dr["cUbigeo"].ToString();
                // Exchange rate: "0" or empty gives 0; otherwise Convert.ToDecimal uses the
                // current culture, so "3.75" becomes 3.75 where the decimal separator is a dot.
                // DBNull also turns into empty text and so into 0.
                objHDocumentoBE.nTipCam = dr["nTipCam"].ToString() == "0" || dr["nTipCam"].ToString() == "" ? 0M : Convert.ToDecimal(dr["nTipCam"].ToString());
                // The header is saved before any item, and what fnInsUpdHDocumento returns is not
                // kept.
                objHDocumentoBL.fnInsUpdHDocumento(objHDocumentoBE);

            }

            // Collects the first element returned by each item save.
            List<DDocumentoBE> lResultado = new List<DDocumentoBE>();
            foreach (DataRow dr in dtFacturaDet.Rows)
            {

                objDDocumentoBE.IDDetalle = Convert.ToInt32(dr["IDDetalle"].ToString());
                // Items take type and number from objHDocumentoBE, which after the header loop
                // holds the last header row; if dtFactura had no rows, both stay at the object's
                // defaults.
                objDDocumentoBE.cTipoDocumentoEmisor = objHDocumentoBE.cTipoDocumentoEmisor;
                objDDocumentoBE.cNumeroDocumento = objHDocumentoBE.cNumeroDocumento;
                objDDocumentoBE.cOrdenItem = dr["cOrdenItem"].ToString();
                objDDocumentoBE.vcDescripcionItem = dr["vcDescripcionItem"].ToString();
                objDDocumentoBE.vcCantidadItem = dr["vcCantidadItem"].ToString();
                objDDocumentoBE.cUnidadMedida = dr["cUnidadMedida"].ToString();
                objDDocumentoBE.vcValorVentaUnitarioSigv = dr["vcValorVentaUnitarioSigv"].ToString();
                objDDocumentoBE.vcValorUnitario = dr["vcValorUnitario"].ToString();
                objDDocumentoBE.vcMontoTributoLinea = dr["vcMontoTributoLinea"].ToString();
                objDDocumentoBE.cTipoPrecio = dr["cTipoPrecio"].ToString();
                objDDocumentoBE.vcMontoTributoLinea2 = dr["vcMontoTributoLinea2"].ToString();
                objDDocumentoBE.cCodigoRazonTributo = dr["cCodigoRazonTributo"].ToString();
                objDDocumentoBE.cCodigoTributo = dr["cCodigoTributo"].ToString();
                objDDocumentoBE.cNombreTributo = dr["cNombreTributo"].ToString();
                objDDocumentoBE.cCodigoTributoInternacional = dr["cCodigoTributoInternacional"].ToString();
                objDDocumentoBE.vcValorVentaItemCigv = dr["vcValorVentaItemCigv"].ToString();
                objDDocumentoBE.bIndicaDescuentoItem = dr["bIndicaDescuentoItem"].ToString();
                objDDocumentoBE.vcMontoDescuentoItem = dr["vcMontoDescuentoItem"].ToString();
                objDDocumentoBE.cCodigoTributo2 = dr["cCodigoTributo2"].ToString();
                objDDocumentoBE.cNombreTributo2 = dr["cNombreTributo2"].ToString();
                objDDocumentoBE.cCodigoTributo3 = dr["cCodigoTributo3"].ToString();
                objDDocumentoBE.cNombreTributo3 = dr["cNombreTributo3"].ToString();
                objDDocumentoBE.cCodigoTributoInternacional2 = dr["cCodigoTributoInternacional2"].ToString();
                objDDocumentoBE.vcMontoTributo2 = dr["vcMontoTributo2"].ToString();
                objDDocumentoBE.cCodigoTributoInternacional3 = dr["cCodigoTributoInternacional3"].ToString();
                objDDocumentoBE.vcMontoTributo3 = dr["vcMontoTributo3"].ToString();


                // Only element 0 of the save result is kept; an empty result throws here and stops
                // the remaining items.
                lResultado.Add(objDDocumentoBL.fnInsUpdDDocumento(objDDocumentoBE)[0]);


            }
            // Both tables are newly created and empty, so callers get only the table names back,
            // not the saved rows.
            dsFactura.Tables.Add(dtFacturaG);
            dsFactura.Tables.Add(dtFacturaD);

            return dsFactura;

        }
        #endregion

        #region[Variables y clases guias]
        /// <summary>
        /// Guide header data: issuer, recipient, one EnvioGuiaBE with the transport details and a
        /// list of item lines. oDetalle starts as null, so a caller must assign a list before
        /// adding lines.
        /// </summary>
        public class GuiaBE
        {
            private string FechaEmision;
            public string cFechaEmision { get { return FechaEmision; } set { FechaEmision = value; } }

            private string RucE;
            public string RucEmisor { get { return RucE; } set { RucE = value; } }

            private string RazonE;
            public string RazonSocialEmisor { get { return RazonE; } set { RazonE = value; } }

            private string DirE;
            public string DireccionEmisor { get { return DirE; } set { DirE = value; } }

            private string UbE;
            public string UbigeoEmisor { get { return UbE; } set { UbE = value; } }

            private string cnumero;
            public string cNumeroDocumento { get { return cnumero; } set { cnumero = value; } }

            private string TipoGuiaT;
            public string TipoGuia { get { return TipoGuiaT; } set { TipoGuiaT = value; } }

            private string GuiaObs;
            public string GuiaObservacion { get { return GuiaObs; } set { GuiaObs = value; } }

            private string TipoDocD;
            public string TipoDocDestinatario { get { return TipoDocD; } set { TipoDocD = value; } }

            private string RUCDest;
            public string RucDestinatario { get { return RUCDest; } set { RUCDest = value; } }

            private string RazonDest;
            public string RazonSocialDest { get { return RazonDest; } set { RazonDest = value; } }

            private string DirDest;
            public string DireccionDest { get { return DirDest; } set { DirDest = value; } }

            private string UbDest;
            public string UbigeoDest { get { return UbDest; } set { UbDest = value; } }

            private EnvioGuiaBE oEnvioT;
            public EnvioGuiaBE oEnvio { get { return oEnvioT; } set { oEnvioT = value; } }

            private List<DetalleGuiaBE> oDetalleT;
            public List<DetalleGuiaBE> oDetalle { get { return oDetalleT; } set { oDetalleT = value; } }
        }

        /// <summary>
        /// Transport part of a guide: reason, quantities, mode, date, vehicle, document and the
        /// origin and arrival places; every value is text except TransbordoProgramado.
        /// </summary>
        public class EnvioGuiaBE
        {
            private string MotiTrasla;
            public string MotivoTraslado { get { return MotiTrasla; } set { MotiTrasla = value; } }

            private string InforTrasla;
            public string InformacionTraslado { get { return InforTrasla; } set { InforTrasla = value; } }

            private string UniTrasla;
            public string UnidadTraslado { get { return UniTrasla; } set { UniTrasla = value; } }

            private string MonTrasla;
            public string MontoTraslado { get { return MonTrasla; } set { MonTrasla = value; } }

            private string CantiTrasla;
            public string CantidadTraslado { get { return CantiTrasla; } set { CantiTrasla = value; } }

            private bool TransbordoPTrasla;
            public bool TransbordoProgramado { get { return TransbordoPTrasla; } set { TransbordoPTrasla = value; } }

            private string ModalidadT;
            public string ModalidadTraslado { get { return ModalidadT; } set { ModalidadT = value; } }

            private string FechaT;
            public string FechaTraslado { get { return FechaT; } set { FechaT = value; } }

            private string PlacaT;
            public string Placa { get { return PlacaT; } set { PlacaT = value; } }

            private string TipoDocT;
            public string TipoDoc { get { return TipoDocT; } set { TipoDocT = value; } }

            private string NumeroDocT;
            public string NumDoc { get { return NumeroDocT; } set { NumeroDocT = value; } }

            private string UbigeoLl;
            public string UbigeoLlegada { get { return UbigeoLl; } set { UbigeoLl = value; } }

            private string DirecLl;
            public string DireccionLlegada { get { return DirecLl; } set { DirecLl = value; } }

            private string UbigO;
            public string UbigeoOrigen { get { return UbigO; } set { UbigO = value; } }

            private string DirecO;
            public string DireccionOrigen { get { return DirecO; } set { DirecO = value; } }
        }
        /// <summary>
        /// One guide line: unit, quantity, product code and description, all held as text.
        /// </summary>
        public class DetalleGuiaBE
        {
            private string UnidadResumen;
            public string UnidadMedida { get { return UnidadResumen; } set { UnidadResumen = value; } }

            private string CantidadResumen;
            public string Cantidad { get { return CantidadResumen; } set { CantidadResumen = value; } }

            private string CodProducto;
            public string CodigoProducto { get { return CodProducto; } set { CodProducto = value; } }

            private string ProdDesc;
            public string ProductoDescripcion { get { return ProdDesc; } set { ProdDesc = value; } }
        }
        #endregion
    }
}
