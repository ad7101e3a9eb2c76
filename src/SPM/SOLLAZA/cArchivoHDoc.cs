namespace SOLLAZA
{
    using System;

    public class cArchivoHDoc
    {
        /// <summary>
        /// Bytes del Archivo XML
        /// </summary>
        public Byte[] ArchivoXML { get; set; }
        /// <summary>
        /// Bytes del Archivo ZIP
        /// </summary>
        public Byte[] ArchivoZIP { get; set; }
        /// <summary>
        /// Bytes del Archivo PDF
        /// </summary>
        public Byte[] ArchivoPDF { get; set; }

        /// <summary>
        /// Digital signature hash text kept alongside the file bytes; nothing here ties it to which
        /// of the three arrays it covers.
        /// </summary>
        public string vcFirmaDigitalHash { get; set; }   
    }

}
