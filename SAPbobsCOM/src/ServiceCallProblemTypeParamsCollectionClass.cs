/*
 * Wraps a COM collection of service call problem type params, exposing enumeration, the default
 * Item indexer, Add and XML export, each as an extern call into the COM object. GetEnumerator
 * carries DispId -4, the COM new-enum id. Its custom marshaler turns the returned IEnumVARIANT
 * into an IEnumerator so that foreach works.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    using System.Reflection;

    [TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, ClassInterface(ClassInterfaceType.None), DefaultMember("Item"), Guid("B7DDAC79-1287-429E-B0C6-8D09A8F6A043")]
    public class ServiceCallProblemTypeParamsCollectionClass : ServiceCallProblemTypeParamsCollection, IServiceCallProblemTypeParamsCollection, System.Collections.IEnumerable
    {
        // Methods
        [return: MarshalAs(UnmanagedType.BStr)][DispId(5)]
        public virtual extern string GetXMLSchema();
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")][DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        [DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(4)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        /// <summary>
        /// vtIndex is marshaled as a VARIANT, so whatever type the caller passes reaches COM with
        /// that same type.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)][DispId(0)]
        public virtual extern ServiceCallProblemTypeParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);

        [DispId(2)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallProblemTypeParams Add();
    }
}
