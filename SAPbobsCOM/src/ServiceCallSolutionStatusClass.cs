/*
 * Moves a COM solution-status record's content to and from strings and files. Each extern stub is
 * forwarded to the COM object by the runtime, with every string argument and result marshaled as a
 * BSTR.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("F0380309-A375-4E72-BEF1-D983C80D0F8C"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallSolutionStatusClass : IServiceCallSolutionStatus, ServiceCallSolutionStatus
    {
        /// <summary>
        /// DispIds 1 to 5 identify these members to late-bound callers, so renumbering one would
        /// route such calls to a different member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        /// <summary>
        /// The returned BSTR is converted by the marshaler into a managed string and then released,
        /// so the caller has no native buffer to free.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
    }
}
