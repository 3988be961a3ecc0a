/*
 * Declares the COM interop surface for a service that reads, adds, updates and deletes EcmAction
 * records and their EcmActionLog entries. Callers use the ElectronicCommunicationActionsService
 * interface, and its CoClass attribute ties it to ElectronicCommunicationActionsServiceClass. That
 * class's extern methods have no managed body; the runtime forwards each call to the COM object. A
 * typical call first takes an empty parameter or record object from GetDataInterface, fills it,
 * and then passes it to one of the Ecm methods. The enum at the end selects which object
 * GetDataInterface hands back.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// Adds no members of its own, so every call goes through
    /// IElectronicCommunicationActionsService; CoClass names the class that implements it, and
    /// EditorBrowsable(Never) hides it from IntelliSense.
    /// </summary>
    [CoClass(typeof(ElectronicCommunicationActionsServiceClass))]
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Guid("8D74F677-5C1D-418F-96B2-3381498F246A")]
    [DefaultMember("GetDataInterface")]
    public interface ElectronicCommunicationActionsService : IElectronicCommunicationActionsService
    {
    }
    
    /// <summary>
    /// With ComImport and ClassInterface None, the runtime supplies no managed implementation and
    /// no generated class interface, so only the two listed interfaces are exposed. Each extern
    /// method below must keep the DispId of its counterpart in
    /// IElectronicCommunicationActionsService.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [Guid("668C77F2-2989-4BF2-8836-6AAECA78B949")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ElectronicCommunicationActionsServiceClass : IElectronicCommunicationActionsService, ElectronicCommunicationActionsService
    {
        
        #region Methods
        
        /// <summary>
        /// Returns an untyped IDispatch object that the caller must cast; the enum member passed
        /// names the type to cast to. For example, ecasEcmActionParams (1) is cast to
        /// EcmActionParams, then filled and given to GetEcmAction.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()] ElectronicCommunicationActionsServiceDataInterfaces enumMSDI);
        
        /// <summary>
        /// Works like GetDataInterface, but builds the object from the XML file named by
        /// bstrFileName; the name travels as a BSTR, and a null string arrives as a null BSTR.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXMLString);
        
        /// <summary>
        /// Looks up an action through an EcmActionParams object rather than raw values. These
        /// methods do not preserve signatures, so a failing HRESULT from the COM side surfaces as a
        /// managed exception.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EcmAction GetEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionParams pIEcmActionParams);
        
        /// <summary>
        /// Unlike UpdateEcmAction and DeleteEcmAction, which return nothing, the add hands an
        /// EcmAction back to the caller.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EcmAction AddEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UpdateEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeleteEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        /// <summary>
        /// Looks up an action through EcmActionDocParams instead of EcmActionParams; both parameter
        /// types can be obtained from GetDataInterface.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EcmAction GetEcmActionByDoc([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionDocParams pIEcmActionDocParams);
        
        /// <summary>
        /// Takes the EcmAction itself, not a params object, and returns its logs as an
        /// EcmActionLogCollection; single logs go through GetEcmActionLog and AddEcmActionLog.
        /// </summary>
        [DispId(15)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EcmActionLogCollection GetEcmActionLogList([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        [DispId(16)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EcmActionLog GetEcmActionLog([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionLogParams pIEcmActionLogParams);
        
        [DispId(17)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EcmActionLog AddEcmActionLog([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionLog pIEcmActionLog);
        #endregion
    }
    
    /// <summary>
    /// InterfaceIsIDispatch makes managed calls go through IDispatch::Invoke by DispId, so the ids,
    /// not the member order, bind each method; renumbering one would send the call to a different
    /// COM member.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("4D8702C7-F986-40F5-9233-7CA74D588E64")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IElectronicCommunicationActionsService
    {
        
        #region Methods
        
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([In()] ElectronicCommunicationActionsServiceDataInterfaces enumMSDI);
        
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXMLString);
        
        /// <summary>
        /// DispIds 10 to 17 carry the record operations, while 1 to 3 carry the data-interface
        /// factories with the same shape as in ElectronicFileFormatsService.
        /// </summary>
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        EcmAction GetEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionParams pIEcmActionParams);
        
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        EcmAction AddEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        [DispId(12)]
        void UpdateEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        [DispId(13)]
        void DeleteEcmAction([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        EcmAction GetEcmActionByDoc([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionDocParams pIEcmActionDocParams);
        
        [DispId(15)]
        [return: MarshalAs(UnmanagedType.Interface)]
        EcmActionLogCollection GetEcmActionLogList([MarshalAs(UnmanagedType.Interface)] [In()] EcmAction pIEcmAction);
        
        [DispId(16)]
        [return: MarshalAs(UnmanagedType.Interface)]
        EcmActionLog GetEcmActionLog([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionLogParams pIEcmActionLogParams);
        
        [DispId(17)]
        [return: MarshalAs(UnmanagedType.Interface)]
        EcmActionLog AddEcmActionLog([MarshalAs(UnmanagedType.Interface)] [In()] EcmActionLog pIEcmActionLog);
        #endregion
    }
    
    /// <summary>
    /// Values reach GetDataInterface as plain integers, so each member must keep its number; they
    /// run from 0 to 5, one per data interface this service hands out.
    /// </summary>
    [Guid("68127E18-4ACC-48F3-A160-2E93C386BC72")]
    public enum ElectronicCommunicationActionsServiceDataInterfaces
    {
        
        ecasEcmAction = 0,
        
        ecasEcmActionParams = 1,
        
        ecasEcmActionDocParams = 2,
        
        ecasEcmActionLog = 3,
        
        ecasEcmActionLogCollection = 4,
        
        ecasEcmActionLogParams = 5,
    }
}
