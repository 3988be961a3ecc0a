/*
 * Exposes the integration package configuration service as a COM class. The runtime forwards each
 * method to the unmanaged object by its dispatch ID. The parameter types link the calls: GetList
 * returns a collection whose items are IntegrationPackageParams, Get takes one of those and
 * returns an IntegrationPackageConfigure, and Update takes that type back.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// The Guid is the class ID used to create the COM object. ClassInterfaceType.None means no
    /// class interface is generated, so callers reach the members through the implemented
    /// interfaces.
    /// </summary>
    [ComImport()]
    [Guid("1780E0E9-0C30-4E17-ABC8-BF21FEE53797")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class IntegrationPackagesConfigureServiceClass : IIntegrationPackagesConfigureService, IntegrationPackagesConfigureService {
        /// <summary>
        /// Returns the requested data object as a late-bound IDispatch object typed as object, so
        /// callers must cast it to the interface they expect.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual object GetDataInterface([In] IntegrationPackagesConfigureServiceDataInterfaces enumMSDI);
        
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IntegrationPackageConfigure Get([In, MarshalAs(UnmanagedType.Interface)] IntegrationPackageParams pIIntegrationPackageParams);
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Update([In, MarshalAs(UnmanagedType.Interface)] IntegrationPackageConfigure pIIntegrationPackageConfigure);
        
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IntegrationPackagesParams GetList();
    }
}
