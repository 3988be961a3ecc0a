/*
 * Moves the content of a solution-status params object to and from strings and files. The
 * solution-status service returns this object from Add and takes it in Get and Delete. Bodies come
 * from the runtime's forwarding of each call to the COM object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("08186613-A26E-4BC9-9832-3422FC4621D5"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallSolutionStatusParamsClass : IServiceCallSolutionStatusParams, ServiceCallSolutionStatusParams
    {
        /// <summary>
        /// The file name crosses as a BSTR. Whether the file exists and can be read is checked on
        /// the COM side, not here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
    }
}
