using System.Runtime.InteropServices;

namespace BelriLia
{
    /// <summary>
    /// The driver's password-protected factory calls. Each returns 1 or more on success, 0 or
    /// below when refused (wrong password, unknown sensor or value).
    /// </summary>
    public static class LB_Proprietary
    {
        [DllImport("LB_API2.dll")]
        public static extern int LB_SetSerialNumber(int idx, int password, string newSN);

        [DllImport("LB_API2.dll")]
        public static extern int LB_SetModelNumber(string sn, int password, LB_API2_Declarations.MODEL_NUMBER modelNumber);

        [DllImport("LB_API2.dll")]
        public static extern int LB_SetTriggerOpt(string sn, int password, LB_API2_Declarations.FEATURE_STATE state);

        [DllImport("LB_API2.dll")]
        public static extern int LB_SetFilterOpt(string sn, int password, LB_API2_Declarations.FEATURE_STATE state);

        [DllImport("LB_API2.dll")]
        public static extern int LB_SetRecorderOutOption(string sn, int password, LB_API2_Declarations.FEATURE_STATE state);

        [DllImport("LB_API2.dll")]
        public static extern int LB_SetBestMatchOpt(string sn, int password, LB_API2_Declarations.FEATURE_STATE state);
    }
}
