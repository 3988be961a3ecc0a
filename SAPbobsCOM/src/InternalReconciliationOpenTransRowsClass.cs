/*
 * Wraps a COM collection of InternalReconciliationOpenTransRow items. It supports foreach through
 * GetEnumerator, lookup by Item, appending with Add and XML export, with each call forwarded to
 * the unmanaged object by dispatch ID.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Reflection;
    using System.Collections;

    [ComImport()]
    [Guid("490C1DFB-4B16-4C6F-8E92-A0DAF2452DF9")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    [ClassInterface(ClassInterfaceType.None)]
    public class InternalReconciliationOpenTransRowsClass : IInternalReconciliationOpenTransRows, InternalReconciliationOpenTransRows, IEnumerable {
        /// <summary>
        /// Dispatch ID -4 is the COM new-enumerator ID. The custom marshaler converts the returned
        /// COM enumerator into a .NET IEnumerator on each call.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IEnumerator GetEnumerator();
        
        /// <summary>
        /// Item is the default member and has dispatch ID 0. The index travels as a VARIANT, so any
        /// object that the COM side accepts as an index can be passed.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual InternalReconciliationOpenTransRow Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual InternalReconciliationOpenTransRow Add();
        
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
