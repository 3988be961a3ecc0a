/*
 * Declares a managed proxy for a COM collection of area entries whose members are all extern and
 * run inside the COM object. A caller can iterate it, fetch an entry by a VARIANT index, or add a
 * new entry, and gets each entry back as the PMC_AreaData interface. The collection can also be
 * emitted as XML text, written to a named file, or described by a schema string. There is no
 * managed state, so two proxies over the same COM instance see the same data.
 */
namespace SAPbobsCOM
{
    using System.Collections;
    using System.Runtime.InteropServices;

    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("83342484-A0AA-4ECF-806D-5F7DCBA80DA0"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PMC_AreaCollectionClass : IPMC_AreaCollection, PMC_AreaCollection, IEnumerable
    {
        /// <summary>
        /// The enumerator comes from the COM object through DispId -4. The custom marshaler adapts
        /// it to IEnumerator, so the items seen during foreach are whatever the COM enumerator
        /// yields.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();

        /// <summary>
        /// DispId(0) marks Item as the COM default value member, matching DefaultMember("Item") on
        /// the class. The index object is passed as a VARIANT without any managed check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_AreaData Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// Add takes no arguments. It returns an interface pointer marshaled as PMC_AreaData, not a
        /// PMC_AreaDataClass reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_AreaData Add();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(4), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(5), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
}
