/*
 * Wraps the COM params object for a service call problem subtype. The subtypes service returns
 * this type from an add, takes it for get and delete, and lists it in its collection. Its extern
 * methods export the object to XML, import it from XML, and return its schema.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("16CD4980-C1D2-499E-9D8C-4E744D7ADA28")]
    public class ServiceCallProblemSubTypeParamsClass : ServiceCallProblemSubTypeParams, IServiceCallProblemSubTypeParams
    {
        // Methods
        [DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(2)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)][DispId(3)]
        public virtual extern string GetXMLSchema();
        [DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
    }
}
