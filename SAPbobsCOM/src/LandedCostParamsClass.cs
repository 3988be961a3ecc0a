/*
 * Wraps the COM parameter object that works as a landed cost's key.
 * LandedCostsServiceClass.AddLandedCost returns one. GetLandedCost, CloseLandedCost and
 * CancelLandedCost each take one to choose the document they act on. Its own members only move its
 * contents to and from XML through the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("251C6447-671B-4ACB-9CB3-C8E072B5E60D")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class LandedCostParamsClass : ILandedCostParams, LandedCostParams {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string GetXMLSchema();
        /// <summary>
        /// Loading parameters from XML is one way to build the key for the service calls without a
        /// prior AddLandedCost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
