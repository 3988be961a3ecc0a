/*
 * Declares a managed proxy for a COM collection of priority entries, with every member extern and
 * dispatched by DispId to the COM object. Enumeration, indexed access through Item, and Add cover
 * reading and growing the collection. Item and Add hand back the PMC_PriorityData interface.
 * ToXMLFile, ToXMLString and GetXMLSchema export the content or its schema as BSTR strings.
 */
namespace SAPbobsCOM
{
    using System.Collections;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None keeps the runtime from generating a class interface. Only the
    /// implemented interfaces and IEnumerable expose these members.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("DE57B865-766D-4515-8F94-398B114400FB"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PMC_PriorityCollectionClass : IPMC_PriorityCollection, PMC_PriorityCollection, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the COM new-enumerator identifier. EnumeratorToEnumVariantMarshaler
        /// converts the COM IEnumVARIANT into a managed IEnumerator on return, which is what
        /// IEnumerable needs for foreach.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();

        /// <summary>
        /// Being DispId(0), Item is the member that late-bound callers reach by default. The
        /// vtIndex object travels as a VARIANT, so its accepted types are set by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_PriorityData Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        [DispId(2), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_PriorityData Add();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(5), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
}
