/*
 * Wraps the service that manages electronic file formats. A caller gets an empty ImportFileParam
 * from GetDataInterface and passes it to AddElectronicFileFormat, receiving an
 * ElectronicFileFormatParams. That params object can later go to GetElectronicFileFormat to fetch
 * the ElectronicFileFormat, or to DeleteElectronicFileFormat. GetElectronicFileFormatList returns
 * the params as an ElectronicFileFormatsParams collection. Managed calls go through IDispatch by
 * the DispIds on IElectronicFileFormatsService, and the ComImport class forwards each extern
 * method to COM.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// CoClass names ElectronicFileFormatsServiceClass as the implementation, and DefaultMember
    /// marks GetDataInterface for late-bound default calls.
    /// </summary>
    [CoClass(typeof(ElectronicFileFormatsServiceClass))]
    [Guid("567788C1-84E7-4BDD-9A78-8C1A481E31FF")]
    [DefaultMember("GetDataInterface")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    public interface ElectronicFileFormatsService : IElectronicFileFormatsService
    {
    }
    
    /// <summary>
    /// Declared ahead of the class, which C# allows; only the DispIds here and in the class need to
    /// agree.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("2401675F-A0AD-4C76-8822-8B66027FE4F9")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IElectronicFileFormatsService
    {
        
        #region Methods
        
        /// <summary>
        /// Returns an untyped IDispatch object, and the enum member chosen names the type to cast
        /// it to; for example, effsImportFileParam (0) is cast to ImportFileParam before calling
        /// AddElectronicFileFormat.
        /// </summary>
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([In()] ElectronicFileFormatsServiceDataInterfaces enumMSDI);
        
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXMLString);
        
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ElectronicFileFormat GetElectronicFileFormat([MarshalAs(UnmanagedType.Interface)] [In()] ElectronicFileFormatParams pIElectronicFileFormatParams);
        
        /// <summary>
        /// The only method that takes an ImportFileParam; its result is the params object the Get
        /// and Delete calls use to identify the new format.
        /// </summary>
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ElectronicFileFormatParams AddElectronicFileFormat([MarshalAs(UnmanagedType.Interface)] [In()] ImportFileParam pIImportFileParam);
        
        [DispId(12)]
        void DeleteElectronicFileFormat([MarshalAs(UnmanagedType.Interface)] [In()] ElectronicFileFormatParams pIElectronicFileFormatParams);
        
        /// <summary>
        /// Takes no input and reads the list whole; its entries are the ElectronicFileFormatParams
        /// that GetElectronicFileFormat and DeleteElectronicFileFormat take.
        /// </summary>
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ElectronicFileFormatsParams GetElectronicFileFormatList();
        #endregion
    }
    
    /// <summary>
    /// Instantiating this ComImport class makes the runtime create the COM object registered under
    /// its Guid and route every extern method to it.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("ADFCD5D9-B501-4CB5-892C-61FE7FB225B3")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class ElectronicFileFormatsServiceClass : IElectronicFileFormatsService, ElectronicFileFormatsService
    {
        
        #region Methods
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()] ElectronicFileFormatsServiceDataInterfaces enumMSDI);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(2)]
        public virtual extern object GetDataInterfaceFromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXMLString);
        
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ElectronicFileFormat GetElectronicFileFormat([MarshalAs(UnmanagedType.Interface)] [In()] ElectronicFileFormatParams pIElectronicFileFormatParams);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ElectronicFileFormatParams AddElectronicFileFormat([MarshalAs(UnmanagedType.Interface)] [In()] ImportFileParam pIImportFileParam);
        
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeleteElectronicFileFormat([MarshalAs(UnmanagedType.Interface)] [In()] ElectronicFileFormatParams pIElectronicFileFormatParams);
        
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ElectronicFileFormatsParams GetElectronicFileFormatList();
        #endregion
    }
    
    /// <summary>
    /// Members 0 to 3 reach COM as plain integers in GetDataInterface, so reordering or renumbering
    /// them changes which object comes back.
    /// </summary>
    [Guid("4D8FAC2E-B4AC-4238-B246-F3EB5F69E9A0")]
    public enum ElectronicFileFormatsServiceDataInterfaces
    {
        
        effsImportFileParam = 0,
        
        effsElectronicFileFormat = 1,
        
        effsElectronicFileFormatsParams = 2,
        
        effsElectronicFileFormatParams = 3,
    }
}
