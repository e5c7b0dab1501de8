/*
 * Exposes six fixed skin entries, each as a read-only property returning a two-string array
 * holding a title and its lowercase, period-ended form.
 */
namespace DevExpress.UserSkins {
    public class DashboardSkins {
        public DashboardSkins() {
        }
        public string[] SkinInfo1 {
            // A new array is built on every read, so changing a returned array leaves later reads
            // unaffected.
            get { return new string[] {"Dashboard Blue", "dashboard blue."}; }
        }
        public string[] SkinInfo2 {
            get { return new string[] {"Holiday", "holiday."}; }
        }
        public string[] SkinInfo3 {
            get { return new string[] {"Office Green", "office green."}; }
        }
        public string[] SkinInfo4 {
            get { return new string[] {"Office Pink", "office pink."}; }
        }
        public string[] SkinInfo5 {
            get { return new string[] {"Office Silver", "office silver."}; }
        }
        public string[] SkinInfo6 {
            get { return new string[] {"Blend", "blend."}; }
        }
    }
}
