/*
 * Exposes a COM collection of TransactionCodeParams to managed code as an IEnumerable that
 * supports foreach, indexed access, appending and XML export. GetEnumerator adapts the server's
 * enumerator, Item serves both direct calls and default-member indexing, and Add returns each new
 * element for the caller to fill in. Reordering members would move their vtable slots and break
 * early-bound calls.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;
    using System.Collections;
    
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)((System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable))))]
    [System.Runtime.InteropServices.GuidAttribute("12A99320-EEE7-4398-90E2-74BC014F5CE2")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Reflection.DefaultMemberAttribute("Item")]
    public interface ITransactionCodeParamsCollection : System.Collections.IEnumerable
    {
        /// <summary>
        /// DISPID_NEWENUM (-4) marks the standard COM enumerator; EnumeratorToEnumVariantMarshaler
        /// converts the IEnumVARIANT into an IEnumerator, and FRestricted hides the member from
        /// type-library browsers.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Cu" +
            "stomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" +
            "")]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// DispId 0 together with DefaultMember("Item") makes this the default member; the index is
        /// marshaled as a VARIANT, so the server decides which index kinds it accepts.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        TransactionCodeParams Item([System.Runtime.InteropServices.MarshalAs(UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] object vtIndex);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        TransactionCodeParams Add();
        
        /// <summary>
        /// These three XML members serve the whole collection and do not replace any element's own
        /// XML members.
        /// </summary>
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
