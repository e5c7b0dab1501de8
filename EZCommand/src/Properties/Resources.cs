/*
 * Gives typed access to two bitmaps stored in the assembly's embedded resources. Each bitmap is
 * looked up in the culture set through Culture.
 */
namespace EZCommand.Properties
{
    using System.Drawing;
    using System.Globalization;
    using System.Resources;

    /// <summary>
    /// The project's images kept in Properties/Resources.resx: the delivery screen templates.
    /// </summary>
    internal class Resources
    {
        /// <summary>
        /// Created on first use of ResourceManager and reused after that.
        /// </summary>
        private static ResourceManager resourceMan;
        private static CultureInfo resourceCulture;

        internal static ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan == null)
                {
                    resourceMan = new ResourceManager("EZCommand.Properties.Resources", typeof(Resources).Assembly);
                }
                return resourceMan;
            }
        }

        /// <summary>
        /// While this is null, lookups use the thread's current UI culture.
        /// </summary>
        internal static CultureInfo Culture
        {
            get { return resourceCulture; }
            set { resourceCulture = value; }
        }

        internal static Bitmap DeliverySplit
        {
            // Fetches the resource again on every access, so each read is a separate lookup.
            get { return (Bitmap)ResourceManager.GetObject("DeliverySplit", resourceCulture); }
        }

        internal static Bitmap DeliveryDetail
        {
            get { return (Bitmap)ResourceManager.GetObject("DeliveryDetail", resourceCulture); }
        }
    }
}
