/*
 * Base for a named key whose offsets are printed as assignment lines. Subclasses fill Offset in
 * FindOffset; the base FindOffset leaves it unchanged.
 */
using System.Linq;

namespace HookInfoUpdate
{
    class HookInfoKey
    {
        protected string HookInfoKeyName { get; set; }
        public HookInfoOffset Offset { get; set; }

        public HookInfoKey(string hookInfoKeyName)
        {
            HookInfoKeyName = hookInfoKeyName;
        }

        public virtual void FindOffset(string BaseContent) { }

        /// <summary>
        /// Offset must be set first. For example, name X with offsets 10 and 20 gives "X_win = 10"
        /// and "X_linux = 20"; MacOffset is not written.
        /// </summary>
        public string[] GetLines()
        {
            string[] RET = new string[2];
            RET[0] = string.Concat(HookInfoKeyName, "_win", " = ", Offset.WinOffset.ToString());
            RET[1] = string.Concat(HookInfoKeyName, "_linux", " = ", Offset.LinOffset.ToString());
            return RET;
        }
    }
}
