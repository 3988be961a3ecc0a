/*
 * Wraps a COM service that adds, updates and fetches deduction tax subgroups and lists the
 * parameters of all of them. GetDataInterface methods create empty data objects, or objects loaded
 * from XML, as plain IDispatch objects that the caller must cast. The object returned by
 * AddDeductionTaxSubGroup has the type GetDeductionTaxSubGroup accepts, so an add can be followed
 * by a fetch. All calls are forwarded over COM interop.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    /// <summary>
    /// The enum crosses COM as an int, so the explicit values 0, 1 and 2 must match the COM side.
    /// Passing 1 requests the collection kind and 2 the single-parameter kind.
    /// </summary>
    [Guid("751931FD-5BE9-46DE-AF35-AF70DFA6E300")]
    public enum DeductionTaxSubGroupsServiceDataInterfaces
    {
        dtsgsDeductionTaxSubGroup = 0,
        dtsgsDeductionTaxSubGroupsParams = 1,
        dtsgsDeductionTaxSubGroupParams = 2
    }

    [Guid("F63CDC3F-A87E-4BEF-99DD-8F1540BD524D"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
    public class DeductionTaxSubGroupsServiceClass : IDeductionTaxSubGroupsService, DeductionTaxSubGroupsService
    {
        /// <summary>
        /// The result is marshaled as IDispatch into object, so a wrong cast on the caller's side
        /// fails at run time, not at compile time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] DeductionTaxSubGroupsServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// The returned params object is the input GetDeductionTaxSubGroup takes, which lets a
        /// caller read back what was just added.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DeductionTaxSubGroupParams AddDeductionTaxSubGroup([In, MarshalAs(UnmanagedType.Interface)] DeductionTaxSubGroup pIDeductionTaxSubGroup);
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UpdateDeductionTaxSubGroup([In, MarshalAs(UnmanagedType.Interface)] DeductionTaxSubGroup pIDeductionTaxSubGroup);
        /// <summary>
        /// The params object is passed as an interface pointer, and a subgroup object is returned
        /// the same way.
        /// </summary>
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DeductionTaxSubGroup GetDeductionTaxSubGroup([In, MarshalAs(UnmanagedType.Interface)] DeductionTaxSubGroupParams pIDeductionTaxSubGroupParams);
        /// <summary>
        /// Takes no input and returns the params collection, which can then be enumerated or
        /// indexed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DeductionTaxSubGroupsParams GetDeductionTaxSubGroupList();
    }
}
