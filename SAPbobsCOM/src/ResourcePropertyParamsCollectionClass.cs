/*
 * Wraps an unmanaged, indexable collection of resource property params, which is the result type
 * of the property service's GetList. Managed code can walk it with foreach or index into it with
 * Item, and the whole collection can be written out as XML.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;
using SAPbobsCOM;
using System.Reflection;

namespace SAPbobsCOM
{
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    [ComImport]
    [Guid("DADF0708-578B-48A4-AD8E-CB5AF7245B07")]
    public class ResourcePropertyParamsCollectionClass : IResourcePropertyParamsCollection, ResourcePropertyParamsCollection, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard new-enum slot. The marshaler adapts the COM IEnumVARIANT to
        /// IEnumerator, and FRestricted keeps the method out of scripting clients.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern IEnumerator GetEnumerator();

        /// <summary>
        /// DispId 0 is the default-member slot, paired with DefaultMember("Item"). The index goes
        /// across as a VARIANT, so the COM side decides whether it takes a number or some other
        /// key.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        public virtual extern ResourcePropertyParams Item([In] [MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// Add has no parameters and returns the element it created, ready for the caller to set.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        public virtual extern ResourcePropertyParams Add();

        /// <summary>
        /// The collection offers only output to XML, with no way to load from it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern string ToXMLString();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(5)]
        public virtual extern string GetXMLSchema();
    }
}
