namespace vdScrollableControl
{
    /// <summary>
    /// Summary description for Dump.
    /// </summary>
    public static class Dump
    {
        /// <summary>
        /// Initialization routine. Left here for backward compatibility
        /// </summary>
        public static bool StartUp
        {
            get
            {
                // Always reports success, so callers that check StartUp before using the control
                // never fail.
                return true;
            }
            // Assignments are accepted and discarded, so setting StartUp has no effect on later
            // reads.
            set
            {
            }
        }
    }
}
