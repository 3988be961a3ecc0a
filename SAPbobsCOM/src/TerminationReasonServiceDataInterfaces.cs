/*
 * Lists the data interface kinds that TerminationReasonServiceClass.GetDataInterface takes as its
 * argument, numbered 0 to 2.
 */
namespace SAPbobsCOM
{

    /// <summary>
    /// Represents TerminationReason Service Data Interfaces
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("62080DE7-8277-4525-804D-A5111FF2A860")]
    public enum TerminationReasonServiceDataInterfaces
    {

        /// <summary>
        /// Zero, so this is also the enum's default value.
        /// </summary>
        trsTerminationReason = 0,

        trsTerminationReasonParamsCollection = 1,

        trsTerminationReasonParams = 2,
    }
}
