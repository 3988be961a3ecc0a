/*
 * Wraps one electronic series object, limited to XML conversion: writing to a file or string,
 * reading its schema, and loading from a file or string. ElectronicSeriesCollection hands these
 * objects out through Item and Add. ElectronicSeriesClass forwards each extern call to COM through
 * the DispIds declared on IElectronicSeries.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Guid("AC251DBF-ED59-44F4-A29B-8D66595DE300")]
    [CoClass(typeof(ElectronicSeriesClass))]
    public interface ElectronicSeries : IElectronicSeries
    {
    }
    
    /// <summary>
    /// With ClassInterface None and ComImport, the class has no managed bodies, and instantiating
    /// it asks the runtime to create the COM object registered under its Guid.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("96C491DF-52C0-42C6-802A-5890F273BE5A")]
    [ComImport()]
    public class ElectronicSeriesClass : IElectronicSeries, ElectronicSeries
    {
        
        #region Methods
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        /// <summary>
        /// The BSTR result is converted to a managed string on return; the From methods at DispIds
        /// 4 and 5 take XML back in as a file name or a string.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern string GetXMLSchema();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXML);
        #endregion
    }
    
    /// <summary>
    /// Calls bind late through IDispatch by DispId, so ids 1 to 5 here must match the class
    /// exactly.
    /// </summary>
    [Guid("73E45552-FB2B-4226-87BE-CE002D4250F5")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IElectronicSeries
    {
        
        #region Methods
        
        [DispId(1)]
        void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        
        [DispId(4)]
        void FromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(5)]
        void FromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXML);
        #endregion
    }
}
