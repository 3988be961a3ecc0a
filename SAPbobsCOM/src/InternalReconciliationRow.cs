/*
 * Declares the COM interface InternalReconciliationRow; through its CoClass attribute, new creates
 * an InternalReconciliationRowClass.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("2BDB3F72-97A9-4163-A109-3469052C8884")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationRowClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationRow : IInternalReconciliationRow {
    }
}
