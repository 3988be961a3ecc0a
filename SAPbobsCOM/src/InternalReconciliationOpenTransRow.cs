/*
 * Declares the COM interface InternalReconciliationOpenTransRow, created as an
 * InternalReconciliationOpenTransRowClass when constructed with new through its CoClass attribute.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("7DF54C7B-278D-4FEA-BD6F-10ADE8E7DECB")]
    [System.Runtime.InteropServices.CoClass(typeof(InternalReconciliationOpenTransRowClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface InternalReconciliationOpenTransRow : IInternalReconciliationOpenTransRow {
    }
}
