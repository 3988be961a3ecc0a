/*
 * Declares a managed proxy for one COM priority data object. It holds no managed fields, and its
 * five extern methods forward to the COM instance to export the object as XML text, a file or a
 * schema string, or to load it from a file or a string.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the CLSID of the COM class behind this proxy. ComImport tells the runtime not to
    /// look for managed implementations of the extern members.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("B8575CA7-99AA-4619-8643-CDE1C52260E1"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PMC_PriorityDataClass : IPMC_PriorityData, PMC_PriorityData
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
        /// The two loaders differ only in source: one takes a file name and one takes the XML
        /// itself, both marshaled as BSTR. A failing HRESULT is raised as an exception rather than
        /// returned.
        /// </summary>
        [DispId(4), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
