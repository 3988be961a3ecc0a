/*
 * Declares the COM interface InternalReconciliationParams; the CoClass attribute makes new create
 * an InternalReconciliationParamsClass.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("65669C64-D298-4F5B-9162-0BC8674DB531")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationParamsClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationParams : IInternalReconciliationParams {
    }
}
