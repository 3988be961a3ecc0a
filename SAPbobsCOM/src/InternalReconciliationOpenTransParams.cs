/*
 * Declares the COM interface InternalReconciliationOpenTransParams; new on it creates an
 * InternalReconciliationOpenTransParamsClass through the CoClass attribute.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("57463A8C-03BF-43C8-89EC-9F894280D540")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationOpenTransParamsClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationOpenTransParams : IInternalReconciliationOpenTransParams {
    }
}
