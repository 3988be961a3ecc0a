/*
 * Wraps the COM service through which landed costs are created, read, changed and ended.
 * GetDataInterface, or its XML file and string variants, hands out the data objects as untyped
 * IDispatch references. AddLandedCost saves a filled LandedCost and returns its LandedCostParams
 * key. That key then feeds GetLandedCost, CloseLandedCost and CancelLandedCost. GetLandedCostList
 * returns a LandedCostsParams collection whose elements work as the same keys.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("1DC7EF54-44B5-4B53-90E9-EA337660D8F2")]
    [ClassInterface(ClassInterfaceType.None)]
    public class LandedCostsServiceClass : ILandedCostsService, LandedCostsService {
        /// <summary>
        /// The enum value chooses the object type, and the caller casts the result. For example,
        /// lcsLandedCost (0) gives an object to cast to LandedCost, and lcsLandedCostParams (2)
        /// gives one to cast to LandedCostParams.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object GetDataInterface([In] LandedCostsServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public extern virtual object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// Keep the returned key, because the other calls locate this landed cost by it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual LandedCostParams AddLandedCost([In, MarshalAs(UnmanagedType.Interface)] LandedCost pILandedCost);
        /// <summary>
        /// Takes the whole LandedCost rather than a key, so the object passed in is usually one
        /// that GetLandedCost returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        public extern virtual void UpdateLandedCost([In, MarshalAs(UnmanagedType.Interface)] LandedCost pILandedCost);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual LandedCost GetLandedCost([In, MarshalAs(UnmanagedType.Interface)] LandedCostParams pILandedCostParams);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual LandedCostsParams GetLandedCostList();
        /// <summary>
        /// Close and Cancel both take only the key, so no full LandedCost has to be loaded before
        /// calling them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        public extern virtual void CloseLandedCost([In, MarshalAs(UnmanagedType.Interface)] LandedCostParams pILandedCostParams);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(15)]
        public extern virtual void CancelLandedCost([In, MarshalAs(UnmanagedType.Interface)] LandedCostParams pILandedCostParams);
    }
}
