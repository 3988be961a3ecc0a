/*
 * Declares the COM interface InternalReconciliationOpenTrans, whose CoClass attribute makes new
 * create an InternalReconciliationOpenTransClass instance.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("7353A2BF-34D9-4468-98EA-E04B9149A162")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationOpenTransClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationOpenTrans : IInternalReconciliationOpenTrans {
    }
}
