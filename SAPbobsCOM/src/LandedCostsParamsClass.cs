/*
 * Wraps a COM collection of landed cost parameter objects, the type that
 * LandedCostsServiceClass.GetLandedCostList returns. Each element can be passed to GetLandedCost,
 * CloseLandedCost or CancelLandedCost. Callers walk the collection with foreach, index it through
 * Item, or append with Add, and can export it as XML.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [DefaultMember("Item")]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("1569ABCE-0AFF-4A64-9558-9B23DE1B0512")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class LandedCostsParamsClass : ILandedCostsParams, LandedCostsParams, IEnumerable {
        /// <summary>
        /// DispId -4 is the COM enumerator slot. The custom marshaler converts IEnumVARIANT to
        /// IEnumerator for foreach, and FRestricted hides the member from browsers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public extern virtual IEnumerator GetEnumerator();
        /// <summary>
        /// The default member through DispId 0 and DefaultMember. The VARIANT index leaves the
        /// accepted index forms to the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual LandedCostParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        /// <summary>
        /// Returns the appended parameter object so that callers can fill it in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual LandedCostParams Add();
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
    }
}
