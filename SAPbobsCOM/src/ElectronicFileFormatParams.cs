/*
 * Wraps the parameter object that identifies an electronic file format, with the same five XML
 * conversion calls as ElectronicFileFormat. ElectronicFileFormatsService uses it in both
 * directions: AddElectronicFileFormat returns one, while GetElectronicFileFormat and
 * DeleteElectronicFileFormat each take one. ElectronicFileFormatsParams holds a list of these
 * objects. The class forwards each extern call to COM through the DispIds fixed by
 * IElectronicFileFormatParams.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [CoClass(typeof(ElectronicFileFormatParamsClass))]
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Guid("DF511ECE-BAB8-4F9F-9D66-1FAF90117A26")]
    public interface ElectronicFileFormatParams : IElectronicFileFormatParams
    {
    }
    
    /// <summary>
    /// No managed code runs here. ClassInterface None keeps the runtime from generating a class
    /// interface, so callers reach the object only through IElectronicFileFormatParams.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [Guid("417DC595-38A9-48E4-ABC1-AD08B2C0070B")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ElectronicFileFormatParamsClass : IElectronicFileFormatParams, ElectronicFileFormatParams
    {
        
        #region Methods
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        /// <summary>
        /// These pass a BSTR to the COM object and return nothing, so any failure is reported only
        /// as an exception from the returned HRESULT.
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
    /// Marked dual and dispatchable in the type library, but InterfaceIsIDispatch makes .NET call
    /// it late-bound by DispId.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("BAFFE465-02F9-45B0-BC2E-8FFC44AC1383")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IElectronicFileFormatParams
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
