/*
 * Wraps a native COM object of type SensitiveDataAccess, which
 * SensitiveDataAccessServiceClass.Access takes and returns and IsDataSensitive takes. Every member
 * is extern: the runtime forwards each call to the native object and passes strings as BSTRs.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("B8BAAB26-FDA1-4CDD-825C-3B8049BBB53B")]
    public class SensitiveDataAccessClass : ISensitiveDataAccess, SensitiveDataAccess
    {
        /// <summary>
        /// Takes a file name marshalled as a BSTR, while FromXMLString takes the XML text itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Counterpart of FromXMLFile: both take only a file name, and this one returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
    }
}
