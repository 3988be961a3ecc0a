/*
 * Binds the resource property service interfaces to an unmanaged COM coclass. Judging by the
 * signatures, GetList or GetDataInterface supplies ResourcePropertyParams, Get turns those params
 * into a ResourceProperty, and Update writes a changed ResourceProperty back. This service offers
 * no Add or Delete.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using SAPbobsCOM;

namespace SAPbobsCOM
{
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("F8F54624-96EE-41BB-BD32-BC878C20F727")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class ResourcePropertiesServiceClass : IResourcePropertiesService, ResourcePropertiesService
    {
        /// <summary>
        /// The result is an untyped IDispatch object that the caller casts to the interface named
        /// by the enum value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1)]
        public virtual extern object GetDataInterface([In] ResourcePropertiesServiceDataInterfaces enumMSDI);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(3)]
        public virtual extern object GetDataInterfaceFromXMLString([In] [MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

        /// <summary>
        /// The params argument and the returned property both cross as COM interface pointers
        /// rather than as copied managed data.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(10)]
        public virtual extern ResourceProperty Get([In] [MarshalAs(UnmanagedType.Interface)] ResourcePropertyParams pIResourcePropertyParams);

        /// <summary>
        /// The DispIds jump from 10 to 12 to 14, and each must equal its entry in the COM type
        /// library, so late-bound calls stay correct.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Update([In] [MarshalAs(UnmanagedType.Interface)] ResourceProperty pIResourceProperty);

        /// <summary>
        /// Each element of the returned collection is a ResourcePropertyParams that can be passed
        /// straight to Get.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(14)]
        public virtual extern ResourcePropertyParamsCollection GetList();
    }
}
