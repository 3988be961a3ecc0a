/*
 * Lets managed code walk a COM collection of TrackingNoteParams objects with foreach, fetch one by
 * index, append a new one, and read the whole set as XML text or write it to a file. Enumeration
 * goes through the custom marshaler on GetEnumerator. Indexing goes through Item, which is also
 * the default member for late-bound callers. The members keep the vtable order of the COM
 * interface, so inserting or reordering them shifts every later slot.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;
    using System.Collections;
    
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)((System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable))))]
    [System.Runtime.InteropServices.GuidAttribute("30E9B9FD-322A-4018-8B43-946408DE20B2")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Reflection.DefaultMemberAttribute("Item")]
    public interface ITrackingNoteParamsCollection : System.Collections.IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM; the marshaler wraps the IEnumVARIANT the
        /// server hands back as a managed IEnumerator, and new hides the inherited IEnumerable
        /// member so foreach takes this path.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Cu" +
            "stomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" +
            "")]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// DispId 0 is DISPID_VALUE and matches the DefaultMember attribute, so a late-bound caller
        /// can index the collection directly; vtIndex is sent as a VARIANT, so which index types
        /// are accepted is up to the server.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        TrackingNoteParams Item([System.Runtime.InteropServices.MarshalAs(UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] object vtIndex);
        
        /// <summary>
        /// Add takes no arguments and returns an interface pointer to the appended
        /// TrackingNoteParams; the caller fills that object in afterwards.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        TrackingNoteParams Add();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void ToXMLFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        string ToXMLString();
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        string GetXMLSchema();
    }
}
