/*
 * Wraps a COM landed cost document. All five methods are extern InternalCall members, so the
 * runtime sends each call to the underlying COM object and no managed code runs. The object's
 * state can be written to an XML file or string, described by GetXMLSchema, and loaded back from
 * either form. LandedCostsServiceClass adds, updates and returns instances of it.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("00AC5F7B-92BD-4EB4-AF80-0673AB0B0B7D")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class LandedCostClass : ILandedCost, LandedCost {
        /// <summary>
        /// The DispId numbers are the dispatch ids that late-bound callers use, so renumbering them
        /// changes which COM method gets called.
        /// </summary>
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
        /// This is the import side of ToXMLFile; the whole document is loaded from the file.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
