/*
 * Wraps a COM collection of InternalReconciliationBP items. Add returns a new item, Item fetches
 * one by a VARIANT index, foreach walks them through GetEnumerator, and the XML methods write the
 * collection out or return its schema.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Reflection;
    using System.Collections;

    [ComImport()]
    [Guid("A04791B1-5389-4196-882A-B3752F1D3592")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    [ClassInterface(ClassInterfaceType.None)]
    public class InternalReconciliationBPsClass : IInternalReconciliationBPs, InternalReconciliationBPs, IEnumerable {
        /// <summary>
        /// Dispatch ID -4 marks the COM enumerator method. EnumeratorToEnumVariantMarshaler adapts
        /// the COM enumerator to IEnumerator, which lets the class satisfy IEnumerable.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IEnumerator GetEnumerator();
        
        /// <summary>
        /// Dispatch ID 0 makes Item the default value member. The index is passed as a VARIANT, so
        /// the caller's object is converted to the COM type that its runtime value maps to.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual InternalReconciliationBP Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual InternalReconciliationBP Add();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();
    }
}
