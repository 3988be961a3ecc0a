/*
 * Declares a managed proxy for one COM subproject type data object, with no managed fields and
 * five extern methods that run inside the COM instance. Its state can be written out as an XML
 * file or string, its schema read as a string, and it can be filled from a file or from XML text.
 * Every string argument and result is marshaled as a BSTR.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The attribute order differs from the sibling classes, but the effect is the same: a
    /// creatable COM class identified by this Guid, with no generated class interface.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Runtime.InteropServices.Guid("6EA76456-65B3-4E64-B629-FAC3A077EA49"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PMC_SubprojectTypeDataClass : IPMC_SubprojectTypeData, PMC_SubprojectTypeData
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
        /// FromXMLFile and FromXMLString share DispIds 4 and 5 with the other data classes.
        /// Failures arrive as exceptions, since no HRESULT is preserved.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
