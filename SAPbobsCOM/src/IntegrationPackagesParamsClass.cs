/*
 * Wraps a COM collection of IntegrationPackageParams items. It can be walked with foreach, indexed
 * through Item, grown with Add and written out as XML, and each call is forwarded by the runtime
 * to the unmanaged object using its dispatch ID.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Reflection;
    using System.Collections;

    /// <summary>
    /// DefaultMember makes Item the default member, matching its dispatch ID 0, so languages that
    /// honour it can index the collection directly.
    /// </summary>
    [ComImport()]
    [Guid("385E0B7E-4896-47E6-AA4D-AB3F0EA8355C")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    [ClassInterface(ClassInterfaceType.None)]
    public class IntegrationPackagesParamsClass : IIntegrationPackagesParams, IntegrationPackagesParams, IEnumerable {
        
        /// <summary>
        /// Dispatch ID -4 is the COM new-enumerator ID. The custom marshaler turns the returned COM
        /// enumerator into a .NET IEnumerator, and FRestricted hides the method from scripting
        /// clients.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IEnumerator GetEnumerator();
        
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IntegrationPackageParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IntegrationPackageParams Add();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();
    }
}
