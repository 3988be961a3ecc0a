/*
 * Binds the resource group service interfaces to an unmanaged COM coclass, so every method is
 * carried out by the COM runtime and none has a managed body. Judging by the signatures, a caller
 * takes data objects from the GetDataInterface methods, hands a ResourceGroup to Add and gets
 * ResourceGroupParams back, then passes such params to Get or Delete. GetList returns a collection
 * of params, and Update takes a whole ResourceGroup.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using SAPbobsCOM;

namespace SAPbobsCOM
{
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("E0F536A2-2095-445C-8182-3FDF8FF5F833")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class ResourceGroupsServiceClass : IResourceGroupsService, ResourceGroupsService
    {
        /// <summary>
        /// The result is typed only as an IDispatch object, so the caller must cast it to the
        /// interface that the chosen enum value names.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1)]
        public virtual extern object GetDataInterface([In] ResourceGroupsServiceDataInterfaces enumMSDI);

        /// <summary>
        /// The file name and the XML string each travel as a BSTR, and the result needs the same
        /// cast as GetDataInterface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(2)]
        public virtual extern object GetDataInterfaceFromXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(3)]
        public virtual extern object GetDataInterfaceFromXMLString([In] [MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

        /// <summary>
        /// Late-bound callers dispatch by these DispId numbers rather than by name, so each number
        /// must match the COM type library.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(10)]
        public virtual extern ResourceGroup Get([In] [MarshalAs(UnmanagedType.Interface)] ResourceGroupParams pIResourceGroupParams);

        /// <summary>
        /// Add returns the params for the stored group, and those params are the key that Get and
        /// Delete take.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(11)]
        public virtual extern ResourceGroupParams Add([In] [MarshalAs(UnmanagedType.Interface)] ResourceGroup pIResourceGroup);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern void Update([In] [MarshalAs(UnmanagedType.Interface)] ResourceGroup pIResourceGroup);

        /// <summary>
        /// None of these calls returns a status, so a failure reaches managed code only as the
        /// exception the interop layer raises from the COM error result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern void Delete([In] [MarshalAs(UnmanagedType.Interface)] ResourceGroupParams pIResourceGroupParams);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(14)]
        public virtual extern ResourceGroupParamsCollection GetList();
    }
}
