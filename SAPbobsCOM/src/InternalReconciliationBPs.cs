/*
 * Declares the COM interface InternalReconciliationBPs, a collection whose CoClass attribute makes
 * new create an InternalReconciliationBPsClass.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("A04791B1-5389-4196-882A-B3752F1D3592")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationBPsClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationBPs : IInternalReconciliationBPs {
    }
}
