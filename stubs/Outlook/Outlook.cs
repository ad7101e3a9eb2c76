// Stand-in for Microsoft.Office.Interop.Outlook (Outlook is not here): Application.CreateItem and the
// MailItem members 006 uses to prepare an e-mail with an attachment and show it to the user
// (To, Subject, Body, HTMLBody, BodyFormat, Attachments.Add, Display). Display writes the draft as an
// .eml file (marked unsent, so a mail program opens it as a draft to send) into the folder of the
// setting ruta_correos_outlook (or the temp folder), and returns its path through LastSavedPath.
using System;
using System.Collections.Generic;
using System.Configuration;
using System.IO;
using System.Net.Mail;
using System.Text.RegularExpressions;

namespace Microsoft.Office.Interop.Outlook
{
    public enum OlItemType { olMailItem = 0 }

    public enum OlBodyFormat { olFormatUnspecified = 0, olFormatPlain = 1, olFormatHTML = 2, olFormatRichText = 3 }

    public class Application
    {
        public object CreateItem(OlItemType ItemType)
        {
            if (ItemType != OlItemType.olMailItem) throw new NotSupportedException(ItemType.ToString());
            return new MailItem();
        }
    }

    public interface _MailItem
    {
        string To { get; set; }
        string Subject { get; set; }
        string Body { get; set; }
        string HTMLBody { get; set; }
        OlBodyFormat BodyFormat { get; set; }
        Attachments Attachments { get; }
        void Display(object Modal = null);
    }

    public class MailItem : _MailItem
    {
        string body = "", html = "";

        public MailItem() { Attachments = new Attachments(); }

        public string To { get; set; }
        public string Subject { get; set; }
        public OlBodyFormat BodyFormat { get; set; } = OlBodyFormat.olFormatPlain;
        public Attachments Attachments { get; }

        /// <summary>Plain text of the message; setting HTMLBody also sets it to the text without tags.</summary>
        public string Body
        {
            get { return body; }
            set { body = value ?? ""; html = System.Net.WebUtility.HtmlEncode(body); }
        }

        public string HTMLBody
        {
            get { return html; }
            set { html = value ?? ""; body = System.Net.WebUtility.HtmlDecode(Regex.Replace(html, "<[^>]*>", "")); }
        }

        /// <summary>Where Display wrote the draft.</summary>
        public string LastSavedPath { get; private set; }

        public void Display(object Modal = null)
        {
            string carpeta = ConfigurationManager.AppSettings["ruta_correos_outlook"];
            if (string.IsNullOrEmpty(carpeta)) carpeta = Path.Combine(Path.GetTempPath(), "outlook");
            Directory.CreateDirectory(carpeta);
            using (var msg = new MailMessage())
            {
                msg.From = new MailAddress(Environment.UserName + "@localhost");
                foreach (var dir in (To ?? "").Split(new[] { ',', ';' }, StringSplitOptions.RemoveEmptyEntries))
                    if (dir.Trim() != "") msg.To.Add(dir.Trim());
                msg.Subject = Subject ?? "";
                msg.IsBodyHtml = BodyFormat == OlBodyFormat.olFormatHTML;
                msg.Body = msg.IsBodyHtml ? html : body;
                msg.Headers.Add("X-Unsent", "1");
                foreach (var a in Attachments.Items) msg.Attachments.Add(new System.Net.Mail.Attachment(a.PathName));
                var antes = new HashSet<string>(Directory.GetFiles(carpeta));
                using (var smtp = new SmtpClient { DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory, PickupDirectoryLocation = carpeta })
                    smtp.Send(msg);
                foreach (var f in Directory.GetFiles(carpeta)) if (!antes.Contains(f)) LastSavedPath = f;
            }
        }
    }

    public class Attachments
    {
        internal readonly List<Attachment> Items = new List<Attachment>();
        public int Count { get { return Items.Count; } }

        /// <summary>Adds the file Source; Type, Position and DisplayName are accepted as Outlook takes them.</summary>
        public Attachment Add(object Source, object Type = null, object Position = null, object DisplayName = null)
        {
            string ruta = Convert.ToString(Source);
            if (!File.Exists(ruta)) throw new FileNotFoundException("No se encuentra el archivo adjunto", ruta);
            var a = new Attachment(ruta, DisplayName is string s ? s : Path.GetFileName(ruta));
            Items.Add(a);
            return a;
        }
    }

    public class Attachment
    {
        internal Attachment(string pathName, string displayName) { PathName = pathName; DisplayName = displayName; }
        public string PathName { get; }
        public string DisplayName { get; set; }
        public string FileName { get { return Path.GetFileName(PathName); } }
    }
}
