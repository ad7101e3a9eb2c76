namespace Utilitarios.Properties
{
    /// <summary>
    /// The part's images. sb is the logo printed on the invoice PDF (a blank placeholder in
    /// Resources/sb.png, embedded in the assembly).
    /// </summary>
    internal static class Resources
    {
        internal static System.Drawing.Bitmap sb
        {
            get
            {
                using (var stream = typeof(Resources).Assembly.GetManifestResourceStream("Utilitarios.Resources.sb.png"))
                using (var image = new System.Drawing.Bitmap(stream))
                    return new System.Drawing.Bitmap(image);
            }
        }
    }
}
