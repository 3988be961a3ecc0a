/*
 * Wraps the COM collection of a landed cost's item lines. Add appends a line and returns it. Item
 * fetches a line by a VARIANT index, Remove drops one by the same kind of index, and GetEnumerator
 * lets foreach walk the lines. The set can also be exported as XML. All behaviour, including index
 * checks, lives in the COM object.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("0F314F27-D439-454B-9722-A1C1AE6A11A5")]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class LandedCost_ItemLinesClass : ILandedCost_ItemLines, LandedCost_ItemLines, IEnumerable {
        /// <summary>
        /// DispId -4 marks the COM enumerator. The marshaler adapts IEnumVARIANT to IEnumerator so
        /// foreach works, and FRestricted keeps the member out of type-library browsing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public extern virtual IEnumerator GetEnumerator();
        /// <summary>
        /// The default member through DispId 0 and DefaultMember, so late-bound code can index the
        /// collection directly. The VARIANT index lets the COM side choose the accepted index
        /// types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual LandedCost_ItemLine Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual LandedCost_ItemLine Add();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string GetXMLSchema();
        /// <summary>
        /// Takes the same VARIANT index type as Item, so callers address a line the same way for
        /// both. Removing lines while a foreach over this collection is running changes the
        /// collection under that loop.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public extern virtual void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }
}
