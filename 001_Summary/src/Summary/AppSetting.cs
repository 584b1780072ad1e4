/*
 * Plain option holder with public fields; new instances start with only bExcelAppBg and
 * bRealDataArea true, and all strings empty.
 */
namespace Summary
{
    public class AppSetting
    {
        public bool bExcelAppBg = true;

        public bool bRealDataArea = true;

        public bool bUnFilter = false;

        public bool bUpdateLink = false;

        public bool bFilePwd = false;

        public bool bWsPwd = false;

        public string sFilePwd = "";

        public string sWsPwd = "";

        public string sTagSourceType = "";
    }
}
