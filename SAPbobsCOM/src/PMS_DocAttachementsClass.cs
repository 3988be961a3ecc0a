/*
 * Wraps a creatable COM collection of document attachments, and holds no managed state. Each
 * member is an extern call that the runtime passes to the COM object. Item and Add return
 * attachment entries, GetEnumerator makes the collection usable in foreach, and ToXMLFile,
 * ToXMLString and GetXMLSchema work on the whole collection rather than on one entry.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("1763B039-BE40-4AED-95F7-C801124FB7F6"), ClassInterface(ClassInterfaceType.None), ComImport, DefaultMember("Item")]
    public class PMS_DocAttachementsClass : IPMS_DocAttachements, PMS_DocAttachements, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the COM slot for a new enumerator, and the custom marshaler turns the COM
        /// enumerator it returns into an IEnumerator for foreach.
        /// </summary>
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// Declared as the default member at DispId 0, Item takes an index that is sent to COM as a
        /// VARIANT.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMS_DocAttachement Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMS_DocAttachement Add();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
}
