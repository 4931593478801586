namespace Welsavik.TouchKeyboard
{
    /// <summary>
    /// Settings shared by every TouchKeyBoard.
    /// </summary>
    public static class IKeyboard
    {
        /// <summary>
        /// The key blocks a TouchKeyBoard shows.
        /// </summary>
        public enum KBType
        {
            /// <summary>Letters, digits and signs.</summary>
            Standard,
            /// <summary>The numeric pad.</summary>
            Numeric,
            /// <summary>Both, the numeric pad on the right.</summary>
            All
        }

        /// <summary>
        /// When False, the Caps Lock key does nothing, so only setCapsLock changes the state.
        /// </summary>
        public static bool AllowChangeCapsLock { get; set; } = true;

        /// <summary>
        /// When True, the Esc key hides the keyboard instead of sending Esc.
        /// </summary>
        public static bool HideOnEscape { get; set; }
    }
}
