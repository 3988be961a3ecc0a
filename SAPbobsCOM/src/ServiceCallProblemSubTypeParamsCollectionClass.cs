/*
 * Wraps a COM collection of service call problem subtype params, the type that
 * GetServiceCallProblemSubTypeList returns. It offers enumeration, the default Item indexer, Add
 * and XML export. Each method is extern and runs on the COM object. Unlike the single items, the
 * collection has no FromXML methods.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    using System.Reflection;

    /// <summary>
    /// DefaultMember("Item") lets languages that honor default members index the collection
    /// directly, which maps to Item's DispId of 0.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), DefaultMember("Item"), Guid("ED187341-4E5A-44A1-A5D6-F513EA23BC4B"), ClassInterface(ClassInterfaceType.None)]
    public class ServiceCallProblemSubTypeParamsCollectionClass : ServiceCallProblemSubTypeParamsCollection, IServiceCallProblemSubTypeParamsCollection, System.Collections.IEnumerable
    {
        // Methods
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)][return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        [DispId(0)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemSubTypeParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        [DispId(2)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemSubTypeParams Add();
        [DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(4)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)][DispId(5)]
        public virtual extern string GetXMLSchema();
    }
}
