/*
 * Declares the COM interop class for an electronic series parameter object; it offers the same
 * five XML conversion calls as ElectronicSeries, all extern and run by the COM object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [CoClass(typeof(ElectronicSeriesParamsClass))]
    [Guid("A5BE9B71-1F5C-49D2-AE3A-58B9811FBD9E")]
    [DefaultMember("DocumentTypeCode")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    public interface ElectronicSeriesParams : IElectronicSeriesParams
    {
    }
    
    /// <summary>
    /// Implements both IElectronicSeriesParams and the ElectronicSeriesParams alias, whose CoClass
    /// attribute points back here; ClassInterface None keeps the runtime from adding a class
    /// interface.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("026951FA-5BBD-4559-BA2D-771C19E66BBD")]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ElectronicSeriesParamsClass : IElectronicSeriesParams, ElectronicSeriesParams
    {
        
        #region Methods
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string ToXMLString();
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern string GetXMLSchema();
        
        /// <summary>
        /// Both From calls return nothing, so a file or XML string the COM side cannot use shows up
        /// only as an exception from the failed HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXML);
        #endregion
    }
}
