/*
 * Resolves a key's offsets by finding the quoted key in the downloaded text, then the quoted OS
 * name after it, then parsing the next quoted value as an integer.
 */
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

        /// <summary>
        /// Any search or parse failure is swallowed, so Offset keeps its previous value, possibly
        /// null. The Mac slot receives the Linux value.
        /// </summary>
        public override void FindOffset(string BaseContent)
        {
            try
            {
                int winOffset = findOffset(BaseContent, SteamKeyName, "windows");
                int linOffset = findOffset(BaseContent, SteamKeyName, "linux");
                Offset = new HookInfoOffset(winOffset, linOffset, linOffset);
            }
            catch { }
        }

        static int findOffset(string BaseContent, string key, string OS)
        {
            // If the key or OS is absent, IndexOf gives -1 and Substring throws; FindOffset
            // catches that.
            int keyIdx = BaseContent.IndexOf("\"" + key + "\"");
            string fromKey = BaseContent.Substring(keyIdx);

            string quotedOS = "\"" + OS + "\"";
            int osIdx = fromKey.IndexOf(quotedOS);
            string afterOS = fromKey.Substring(osIdx).Substring(quotedOS.Length);

            //"159"       "helper_exe"
            int openQuote = afterOS.IndexOf("\"");
            string afterQuote = afterOS.Substring(openQuote + 1);
            int closeQuote = afterQuote.IndexOf("\"");
            return int.Parse(afterQuote.Substring(0, closeQuote));
        }
    }
}
