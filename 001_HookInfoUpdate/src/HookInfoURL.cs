/*
 * Downloads one page and resolves every registered key against that same content, returning the
 * lines of the keys that resolved. Keys are tried in repeated passes, so a key derived from
 * another can succeed once that key has an offset, whatever their list order.
 */
using System.Collections.Generic;
using System.Linq;
using System.Net;

namespace HookInfoUpdate
{
    class HookInfoURL
    {
        string URL;
        public List<HookInfoKey> Keys { get; private set; }

        public HookInfoURL(string url)
        {
            URL = url;
            Keys = new List<HookInfoKey>();
        }

        public string[] FindOffsets()
        {
            List<string> RET = new List<string>();

            using (WebClient wc = new WebClient())
            {
                string BaseContent = wc.DownloadString(URL);
                bool AllFound;
                // Allows one pass per key. With no keys, the do-while still runs once and returns
                // an empty array.
                int attempt = Keys.Count;
                do
                {
                    AllFound = true;
                    // Each pass adds the lines of every key resolved so far, so only the last pass's
                    // lines are kept.
                    RET.Clear();
                    for (int idx = 0; idx < Keys.Count; idx++)
                    {
                        HookInfoKey item = Keys[idx];
                        item.FindOffset(BaseContent);
                        if (item.Offset == null || !item.Offset.Valid)
                        {
                            AllFound = false;
                            continue;
                        }
                        RET.AddRange(item.GetLines());
                    }
                    attempt--;
                }
                while (!AllFound && attempt > 0);
            }
            return RET.ToArray();
        }
    }
}
