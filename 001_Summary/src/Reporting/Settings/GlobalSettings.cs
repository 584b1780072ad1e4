/*
 * Program-wide defaults live in public static fields that any caller may reassign, together with
 * one shared AppSetting instance.
 */
using Microsoft.VisualBasic.CompilerServices;
using Summary;

namespace Reporting.Settings
{
    [StandardModule]
    internal sealed class GlobalSettings
    {
        public static double DefaultScale = 186.0;

        /// <summary>
        /// The text is looked up once, when the class's static fields are initialized, not on each
        /// read.
        /// </summary>
        public static string DefaultText = lThZmxev3JUIYtMIog.ResourceStrings.MhCSJSK0aG(16092);

        public static int DefaultColumnWidth = 37;

        public static long HighlightColor = 8454143L;

        public static AppSetting Settings = new AppSetting();
    }
}
