namespace SPM.Properties
{
    /// <summary>
    /// The part's images. sb2 is the logo printed on the invoice PDF (a blank placeholder in
    /// Resources/sb2.png, embedded in the assembly).
    /// </summary>
    internal static class Resources
    {
        internal static System.Drawing.Bitmap sb2
        {
            get
            {
                using (var stream = typeof(Resources).Assembly.GetManifestResourceStream("SPM.Resources.sb2.png"))
                using (var image = new System.Drawing.Bitmap(stream))
                    return new System.Drawing.Bitmap(image);
            }
        }
    }
}
