/*
 * Holds Windows, Linux and Mac integer offsets; the constructor always sets Valid to true.
 */
namespace HookInfoUpdate
{
    class HookInfoOffset
    {
        public HookInfoOffset(int winOffset, int linOffset, int macOffset)
        {
            WinOffset = winOffset;
            LinOffset = linOffset;
            MacOffset = macOffset;
            Valid = true;
        }

        public int WinOffset { get; set; }
        public int LinOffset { get; set; }
        public int MacOffset { get; set; }
        public bool Valid { get; set; }
    }
}
