/*
 * Declares a managed proxy for a single COM stage type data object. Five extern methods forward to
 * it: three produce output (a file, an XML BSTR, a schema BSTR) and two take input from a file
 * name or an XML string. The object keeps no managed state of its own.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None means callers see these members only through IPMC_StageTypeData and
    /// PMC_StageTypeData. ComImport with the Guid makes "new" create the COM object.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("27E9923A-DB60-4361-A93F-CF768C130B13"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PMC_StageTypeDataClass : IPMC_StageTypeData, PMC_StageTypeData
    {
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Both load methods return void. A failing HRESULT from the COM side is thrown as a
        /// managed exception, so callers detect bad XML or a bad path by catching it.
        /// </summary>
        [DispId(4), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
