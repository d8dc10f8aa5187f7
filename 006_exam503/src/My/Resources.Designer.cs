namespace exam5_03.My.Resources
{
    /// <summary>
    /// Serves the pictures of My/Resources.resx, as the resource designer does.
    /// </summary>
    internal static class Resources
    {
        private static readonly global::System.Resources.ResourceManager resourceMan = new global::System.Resources.ResourceManager("exam5_03.My.Resources", typeof(Resources).Assembly);

        internal static global::System.Drawing.Bitmap BMI
        {
            get
            {
                return (global::System.Drawing.Bitmap)resourceMan.GetObject("BMI");
            }
        }
    }
}
