namespace turbo06b.My.Resources
{
    // The images of the sound button; their .resx holds blank placeholders (the art is not in the
    // repo).
    internal static class Resources
    {
        private static global::System.Resources.ResourceManager resourceMan;

        internal static global::System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan == null)
                    resourceMan = new global::System.Resources.ResourceManager("turbo06b.Resources", typeof(Resources).Assembly);
                return resourceMan;
            }
        }

        internal static global::System.Drawing.Bitmap Audio
        {
            get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("Audio"); }
        }

        internal static global::System.Drawing.Bitmap NoAudio
        {
            get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("NoAudio"); }
        }

        internal static global::System.Drawing.Bitmap Audio1
        {
            get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("Audio1"); }
        }
    }
}
