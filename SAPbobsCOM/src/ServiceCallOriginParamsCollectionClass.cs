/*
 * Wraps a COM collection of service call origin params objects so that .NET code can enumerate it,
 * index it and add entries. Every method is extern, so each call runs in the COM object the
 * runtime creates for this ComImport class. DefaultMember makes Item the default member. The
 * collection can be written out as XML, but it has no method that reads XML back in.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    using System.Reflection;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("6815F02A-AC31-4264-93DF-A403569495AC"), ClassInterface(ClassInterfaceType.None), DefaultMember("Item")]
    public class ServiceCallOriginParamsCollectionClass : ServiceCallOriginParamsCollection, IServiceCallOriginParamsCollection, System.Collections.IEnumerable
    {
        // Methods
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// The index travels as a VARIANT, so the object passed here reaches COM with its own type.
        /// </summary>
        [DispId(0)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallOriginParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        [DispId(2)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ServiceCallOriginParams Add();
        [DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(5)]
        public virtual extern string GetXMLSchema();
    }
}
