/*
 * Keeps two public static references, which stay null until code outside this class assigns them.
 */
using NLog;
using ManagedSLF;
using NewLoader;

namespace EZCommand
{
    public class clsVariables
    {
        public static clsFields _clsFields;
        public static clsConfigurationLCR _clsConfiguration;

        public clsVariables()
        {
        }

        static clsVariables()
        {
        }
    }
}
