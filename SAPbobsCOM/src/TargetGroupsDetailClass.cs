/*
 * Wraps one COM target group detail entry, the item type of TargetGroupsDetailsClass; the runtime
 * forwards its extern InternalCall methods, so managed code keeps no copy of its data.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Strings cross as BSTR: each bstrFileName or bstrXML argument is converted on the call, and
    /// the marshaler turns the BSTRs from ToXMLString and GetXMLSchema into .NET strings.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("82F30FF0-185D-4F73-8ECD-7CE2E4E77FEE")]
    public class TargetGroupsDetailClass : ITargetGroupsDetail, TargetGroupsDetail
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
