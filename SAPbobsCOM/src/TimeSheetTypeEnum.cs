namespace SAPbobsCOM
{

    /// <summary>
    /// Represents the Time sheet type value Enumeration
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("E492BDE6-5771-4CB5-9A13-A1D8BFEAD39F")]
    public enum TimeSheetTypeEnum
    {

        /// <summary>
        ///  Type is a Employee 
        /// </summary>
        tsh_Employee = 0,

        /// <summary>
        ///  Type is a SAP User 
        /// </summary>
        tsh_User = 1,

        /// <summary>
        ///  Type is neither a Employee nor a SAP User 
        /// </summary>
        tsh_Other = 2,
    }
}
