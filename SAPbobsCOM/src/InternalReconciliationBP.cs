/*
 * Declares the COM interface InternalReconciliationBP; new on it creates an
 * InternalReconciliationBPClass through the CoClass attribute.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("1CD2C251-4BFB-4305-A78E-6E02B612F7BE")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationBPClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationBP : IInternalReconciliationBP {
    }
}
