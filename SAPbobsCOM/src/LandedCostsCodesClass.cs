/*
 * Wraps a COM record of landed cost codes. GetByKey loads a record by its code, and Add or Update
 * writes one. The record can also be saved to a file or returned as XML. Every method runs in the
 * COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [Guid("52E836D1-B708-41C5-850C-624B33BB2BE3")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class LandedCostsCodesClass : ILandedCostsCodes, LandedCostsCodes {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public extern virtual void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// The file name is a by-reference BSTR, so the COM side can write a new value back into
        /// the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        public extern virtual void SaveXML([In, Out, MarshalAs(UnmanagedType.BStr)] ref string pbstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string GetAsXML();
        /// <summary>
        /// The result comes back as a bool, and Add and Update return an int, so callers must read
        /// these return values to learn the outcome.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public extern virtual bool GetByKey([In, MarshalAs(UnmanagedType.BStr)] string bstrCode);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public extern virtual int Add();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public extern virtual int Update();
    }
}
