/*
 * Wraps a COM service call problem type object. Its extern methods write the object's data to an
 * XML file or string, read it back from either, and return its XML schema, with every string
 * marshaled as a BSTR.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), Guid("F3F8DF1B-8D02-467D-AFFB-CCF42B3C168E"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class ServiceCallProblemTypeClass : ServiceCallProblemType, IServiceCallProblemType
    {
        // Methods
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(2)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)][DispId(3)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Reads from a file path, while FromXMLString reads the XML text that is passed in.
        /// </summary>
        [DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
