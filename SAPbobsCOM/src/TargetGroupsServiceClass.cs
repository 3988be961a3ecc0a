/*
 * Exposes the COM target group service. GetDataInterface and its two XML variants produce data
 * objects; Add takes a TargetGroup and returns TargetGroupParams, the type Get and Delete take,
 * while Update takes a TargetGroup and GetList returns a TargetGroupsParams list. Every method is
 * an extern stub forwarded to COM.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), ComImport, Guid("84A6DF78-FF80-4131-9A1E-742801212279"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TargetGroupsServiceClass : ITargetGroupsService, TargetGroupsService
    {
        /// <summary>
        /// The enum value picks the kind of data object; the result is typed object and marshalled
        /// as IDispatch, so the caller must cast it to the expected interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] TargetGroupsServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// DispIds jump from 3 to 10 here; late-bound calls depend on these exact numbers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern TargetGroupParams Add([In, MarshalAs(UnmanagedType.Interface)] TargetGroup pITargetGroup);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        public virtual extern void Update([In, MarshalAs(UnmanagedType.Interface)] TargetGroup pITargetGroup);
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Delete([In, MarshalAs(UnmanagedType.Interface)] TargetGroupParams pITargetGroupParams);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern TargetGroup Get([In, MarshalAs(UnmanagedType.Interface)] TargetGroupParams pITargetGroupParams);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern TargetGroupsParams GetList();
    }
}
