/*
 * Wraps a COM service call problem subtype object. Its extern methods write the object's data to
 * an XML file or string, read it back from either, and return its XML schema, with every string
 * marshaled as a BSTR.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("6A39C6E4-BBF3-4A1C-912D-9F3FE7E0354B"), ComImport]
    public class ServiceCallProblemSubTypeClass : ServiceCallProblemSubType, IServiceCallProblemSubType
    {
        // Methods
        [DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)][DispId(2)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)][DispId(3)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Takes a file path, unlike FromXMLString, which takes the XML text itself.
        /// </summary>
        [DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
