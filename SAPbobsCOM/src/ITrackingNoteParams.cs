/*
 * Declares the managed side of a dual COM interface with five members, all of which exchange text
 * with the COM object as BSTR strings: two take a file name, one takes XML text, and two return
 * strings. The runtime binds early-bound calls to vtable slots in declaration order and late-bound
 * calls by DispId, so the member order and the numbers must both match the server's type library.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this GUID makes every cast of a COM object to this interface a QueryInterface
    /// for that IID, so changing the GUID makes those casts fail.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)((System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable))))]
    [System.Runtime.InteropServices.GuidAttribute("4CC06847-DF39-4964-929A-655E301EDA0E")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ITrackingNoteParams
    {
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void ToXMLFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        /// <summary>
        /// The returned BSTR is turned into a managed string, and the interop marshaler frees the
        /// native copy, so callers own only the managed result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void FromXMLFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void FromXMLString([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
