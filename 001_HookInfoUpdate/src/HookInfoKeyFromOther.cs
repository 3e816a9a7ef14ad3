/*
 * Derives a key's offsets by adding fixed per-OS deltas to another key's offsets, so it can only
 * resolve after that key has an Offset.
 */
namespace HookInfoUpdate
{
    class HookInfoKeyFromOther : HookInfoKey
    {
        protected HookInfoOffset OffsetFromOther;
        protected HookInfoKey Other { get; set; }

        public HookInfoKeyFromOther(string hookInfoKeyName, HookInfoKey other, HookInfoOffset offsetFromOther) 
            : base(hookInfoKeyName)
        {
            Other = other;
            OffsetFromOther = offsetFromOther;
        }

        public override void FindOffset(string BaseContent)
        {
            // Offset stays null until the other key resolves; a later pass of
            // HookInfoURL.FindOffsets calls this again.
            if (Other.Offset == null)
                return;
            Offset = new HookInfoOffset(Other.Offset.WinOffset + OffsetFromOther.WinOffset,
            Other.Offset.LinOffset + OffsetFromOther.LinOffset,
            Other.Offset.MacOffset + OffsetFromOther.MacOffset);
        }
    }
}
