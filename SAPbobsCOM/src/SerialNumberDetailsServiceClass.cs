/*
 * Declares the COM-imported service coclass for serial number details. A caller obtains a
 * SerialNumberDetailParams from GetDataInterface or its XML variants, casts it and passes it to
 * Get to receive a SerialNumberDetail. That object can then be handed back to Update. All members
 * are extern and run in the native object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("91C11377-CA6F-484B-9761-E7341517FD59"), ClassInterface(ClassInterfaceType.None)]
    public class SerialNumberDetailsServiceClass : ISerialNumberDetailsService, SerialNumberDetailsService
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] SerialNumberDetailsServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// This member has dispatch id 11 while Update has 10, because identifiers come from the
        /// type library, not from declaration order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SerialNumberDetail Get([In, MarshalAs(UnmanagedType.Interface)] SerialNumberDetailParams pISerialNumberDetailParams);
        /// <summary>
        /// There is no return value to inspect, so a failing HRESULT from the native call surfaces
        /// as a managed exception.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Update([In, MarshalAs(UnmanagedType.Interface)] SerialNumberDetail pISerialNumberDetail);
    }
}
