/*
 * Groups the URLs for one mod, named by ToString, and joins each URL's resolved lines in list
 * order; each URL downloads its page on its own call.
 */
using System.Collections.Generic;
using System.Linq;

namespace HookInfoUpdate
{
    class HookInfoURLs
    {
        string Mod;
        public List<HookInfoURL> URLS = new List<HookInfoURL>();

        public HookInfoURLs(string mod)
        {
            Mod = mod;
        }

        public override string ToString()
        {
            return Mod;
        }

        public string[] FindOffsets()
        {
            List<string> RET = new List<string>();
            foreach (var item in URLS)
            {
                RET.AddRange(item.FindOffsets());
            }

            return RET.ToArray();
        }
    }
}
