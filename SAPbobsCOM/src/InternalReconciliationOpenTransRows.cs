/*
 * Declares the COM interface InternalReconciliationOpenTransRows, a collection created as an
 * InternalReconciliationOpenTransRowsClass through the CoClass attribute.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("490C1DFB-4B16-4C6F-8E92-A0DAF2452DF9")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationOpenTransRowsClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationOpenTransRows : IInternalReconciliationOpenTransRows {
    }
}
