/*
 * Wraps the COM params object for a service call problem type, which is the item type that the
 * problem type params collection holds and adds. Its extern methods export the object to an XML
 * file or string, import it from either, and return the schema. GetXMLSchema is declared first but
 * keeps DispId 3, the same id as in the sibling classes.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    [Guid("ECE6964D-9F54-4552-9727-F31126FDE3F8"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
    public class ServiceCallProblemTypeParamsClass : ServiceCallProblemTypeParams, IServiceCallProblemTypeParams
    {
        // Methods
        [DispId(3)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(2)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
