namespace SAPbobsCOM
{

    /// <summary>
    /// Represents the ThreatLevelEnum User Table Values
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("73D8B989-9683-46E1-A5AF-2C63C272795A")]
    public enum ThreatLevelEnum
    {

        /// <summary>
        ///  Low 
        /// </summary>
        tlLow = 0,

        /// <summary>
        ///  Medium 
        /// </summary>
        tlMedium = 1,

        /// <summary>
        ///  High 
        /// </summary>
        tlHigh = 2,
    }
}
