/*
 * Declares a COM-imported collection of SeriesLine objects that, unlike SeriesCollectionClass,
 * also supports Remove. Add and Item hand out SeriesLine instances, the XML members cover the
 * whole collection, and GetEnumerator lets foreach walk it. All members are extern and are
 * forwarded to the native object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, DefaultMember("Item"), ClassInterface(ClassInterfaceType.None), Guid("D9811035-C659-4D43-B92F-56378C1CC50C"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class SeriesLinesClass : ISeriesLines, SeriesLines, IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SeriesLine Add();
        /// <summary>
        /// The index is marshalled as a VARIANT, the same form Item accepts, so whether it is read
        /// as a position or a key is decided natively.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern void Remove([MarshalAs(UnmanagedType.Struct), In] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Dispatch id -4 is the COM new-enumerator slot; the custom marshaler adapts the native
        /// IEnumVARIANT to a managed IEnumerator.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// Dispatch id 0 together with DefaultMember marks Item as the collection's default member
        /// for late-bound callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SeriesLine Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }
}
