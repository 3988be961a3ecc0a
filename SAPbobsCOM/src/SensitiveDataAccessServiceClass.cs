/*
 * Declares the COM-imported service coclass to which SensitiveDataAccess objects are handed.
 * Access takes one SensitiveDataAccess and returns another, and IsDataSensitive takes one and
 * returns a DataSensitiveStatus. The objects passed in come from GetDataInterface or its XML
 * variants, and the caller casts them. Every method is extern and runs in the native object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("8044EB84-3001-4F0C-A59C-30A1D7A8689F")]
    public class SensitiveDataAccessServiceClass : ISensitiveDataAccessService, SensitiveDataAccessService
    {
        /// <summary>
        /// Argument and result are marshalled as COM interface pointers, not IDispatch, so the
        /// returned SensitiveDataAccess needs no cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SensitiveDataAccess Access([In, MarshalAs(UnmanagedType.Interface)] SensitiveDataAccess pISensitiveDataAccess);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] SensitiveDataAccessServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DataSensitiveStatus IsDataSensitive([In, MarshalAs(UnmanagedType.Interface)] SensitiveDataAccess pISensitiveDataAccess);
    }
}
