/*
 * Wraps a creatable COM collection of activity entries, and every member is an extern call that
 * the runtime passes to the COM object. Callers get entries through Item or create them with Add,
 * walk them with foreach through GetEnumerator, and export the whole collection as an XML file, an
 * XML string or its schema. No state is held on the managed side.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), Guid("9484FF1E-4B50-4729-8D55-A805C6DB0133"), DefaultMember("Item"), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class PMS_ActivitiesCollectionClass : IPMS_ActivitiesCollection, PMS_ActivitiesCollection, IEnumerable
    {
        /// <summary>
        /// Fills the standard COM enumerator slot, DispId -4, and the custom marshaler wraps the
        /// COM enumerator it returns as an IEnumerator.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// Item is the default member at DispId 0, and its index is sent to COM as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMS_ActivityData Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMS_ActivityData Add();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
}
