/*
 * Wraps a single electronic file format object that exposes only XML conversion: writing itself to
 * a file or string, reporting its schema, and loading from a file or string. Callers name it
 * through ElectronicFileFormat. ElectronicFileFormatClass is the ComImport class whose extern
 * methods the runtime forwards to COM, and IElectronicFileFormat fixes the DispIds those calls
 * use. Instances of this type are returned by
 * ElectronicFileFormatsService.GetElectronicFileFormat.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [CoClass(typeof(ElectronicFileFormatClass))]
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Guid("A7DF4686-B451-44CB-87A2-3A13DE2ED491")]
    public interface ElectronicFileFormat : IElectronicFileFormat
    {
    }
    
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("D63B7918-80EA-4553-A01E-A574620DCEF6")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class ElectronicFileFormatClass : IElectronicFileFormat, ElectronicFileFormat
    {
        
        #region Methods
        
        /// <summary>
        /// Returns nothing and takes only a file name, so a failure is seen only as an exception
        /// raised from the failing HRESULT.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(2)]
        public virtual extern string ToXMLString();
        
        /// <summary>
        /// Takes no input and returns the schema as a BSTR, which arrives in managed code as an
        /// ordinary string.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        /// <summary>
        /// Both From methods change this existing object in place and return nothing; they pair
        /// with ToXMLFile and ToXMLString at DispIds 1 and 2.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXML);
        #endregion
    }
    
    /// <summary>
    /// Dispatch interface: calls bind by DispIds 1 to 5, and the class above must repeat those ids
    /// exactly.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("5C7DD254-9725-4D59-AD20-68F483883A72")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IElectronicFileFormat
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
