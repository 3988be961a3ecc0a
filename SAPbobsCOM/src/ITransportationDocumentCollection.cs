/*
 * Lets managed code use a COM collection of TransportationDocumentData objects with foreach,
 * indexed lookup, appending and XML export. The custom marshaler on GetEnumerator adapts COM
 * enumeration, and Item is the default member for late-bound indexing. The member order mirrors
 * the COM vtable, so a member added anywhere but the end would misroute later calls.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;
    using System.Collections;
    
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)((System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable))))]
    [System.Runtime.InteropServices.GuidAttribute("4EC9EF3C-AF32-4CAD-9C92-F9B287C106ED")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Reflection.DefaultMemberAttribute("Item")]
    public interface ITransportationDocumentCollection : System.Collections.IEnumerable
    {
        /// <summary>
        /// Marked with DISPID_NEWENUM (-4), this member returns the server's IEnumVARIANT, which
        /// the marshaler wraps as an IEnumerator; new makes foreach use it instead of the inherited
        /// member.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Cu" +
            "stomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" +
            "")]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// DISPID_VALUE (0) and the DefaultMember attribute make Item the default indexer; vtIndex
        /// is passed as a VARIANT, so the server decides which index types are valid.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        TransportationDocumentData Item([System.Runtime.InteropServices.MarshalAs(UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] object vtIndex);
        
        /// <summary>
        /// Add returns the appended TransportationDocumentData as an interface pointer for the
        /// caller to populate.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        TransportationDocumentData Add();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void ToXMLFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        string ToXMLString();
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
    }
}
