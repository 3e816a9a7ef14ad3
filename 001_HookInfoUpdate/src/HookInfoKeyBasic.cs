using System;

namespace HookInfoUpdate
{
    class HookInfoKeyBasic : HookInfoKey
    {
        protected string SteamKeyName;

        public HookInfoKeyBasic(string hookInfoKeyName, string steamKeyName)
            : base(hookInfoKeyName)
        {
            SteamKeyName = steamKeyName;
        }

        public override void FindOffset(string BaseContent)
        {
            // A missing key, a missing platform or an unparsable number throws here and is
            // swallowed, leaving Offset unchanged.
            try
            {
                int winOffset = findOffset(BaseContent, SteamKeyName, "windows");
                int linOffset = findOffset(BaseContent, SteamKeyName, "linux");
                // Mac reuses the Linux value.
                Offset = new HookInfoOffset(winOffset, linOffset, linOffset);
            }
            catch { }
        }

        /// <summary>
        /// Returns the quoted number after the quoted OS name that follows the first quoted key,
        /// e.g. "windows" "159" gives 159. Throws when any piece is absent.
        /// </summary>
        static int findOffset(string BaseContent, string key, string OS)
        {
            int idx = BaseContent.IndexOf("\"" + key + "\"");
            string BaseContent1 = BaseContent.Substring(idx);

            string toFind1 = "\"" + OS + "\"";
            int idx1 = BaseContent1.IndexOf(toFind1);
            string Content2 = BaseContent1.Substring(idx1).Substring(toFind1.Length);

            //"159"       "helper_exe"
            int idx2 = Content2.IndexOf("\"");
            string Content3 = Content2.Substring(idx2 + 1);
            int idx3 = Content3.IndexOf("\"");
            return int.Parse(Content3.Substring(0, idx3));
        }
    }
}
