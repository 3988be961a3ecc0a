/*
 * Wraps a creatable COM object for deduction tax hierarchies. The shown members match the group
 * wrapper: save to a file or XML, fetch by an int key, add, and update. Each extern body is
 * supplied by the runtime and forwarded over COM interop.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    [ClassInterface(ClassInterfaceType.None), Guid("57DED1E0-70C3-46C1-97BC-69B0F683D66C"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class DeductionTaxHierarchiesClass : IDeductionTaxHierarchies, DeductionTaxHierarchies
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// The ref string is marshaled both ways as a BSTR, so the caller's variable can come back
        /// changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        public virtual extern void SaveXML([In, Out, MarshalAs(UnmanagedType.BStr)] ref string pbstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsXML();
        /// <summary>
        /// lAbsEntry is the int key passed to the COM lookup; the bool result reports what that
        /// lookup returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        public virtual extern bool GetByKey([In] int lAbsEntry);
        /// <summary>
        /// The int returned by Add and Update is passed through uninterpreted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        public virtual extern int Add();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        public virtual extern int Update();
    }
}
