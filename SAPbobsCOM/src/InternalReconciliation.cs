/*
 * Declares the COM interface for an internal reconciliation, created as an
 * InternalReconciliationClass.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("A1A0433D-6834-472F-B512-E600C655968C")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliation : IInternalReconciliation {
    }
}
