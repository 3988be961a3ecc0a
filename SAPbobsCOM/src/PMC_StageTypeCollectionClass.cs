/*
 * Declares a managed proxy for a COM collection of stage type entries. All members are extern, so
 * the runtime routes each call by DispId to the COM object made from the class GUID. Entries are
 * enumerated via the DispId -4 enumerator, fetched by a VARIANT index through Item, or appended
 * with Add, and they come back as PMC_StageTypeData interfaces. Three more calls export the
 * collection as an XML file, an XML string or a schema string.
 */
namespace SAPbobsCOM
{
    using System.Collections;
    using System.Runtime.InteropServices;

    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("F5AF5DE4-2214-4446-9EBC-AAC81CCD1E1B"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PMC_StageTypeCollectionClass : IPMC_StageTypeCollection, PMC_StageTypeCollection, IEnumerable
    {
        /// <summary>
        /// The returned enumerator is produced by COM and adapted by the custom marshaler.
        /// FRestricted keeps it out of late-bound member listings while foreach can still use it.
        /// </summary>
        [DispId(-4), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();

        /// <summary>
        /// Item is the COM default member (DispId 0). The index is marshaled as a VARIANT, so an
        /// invalid index is reported by the COM object rather than checked here.
        /// </summary>
        [DispId(0), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_StageTypeData Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// Add takes no arguments and returns the new entry through the PMC_StageTypeData interface
        /// marshaled as UnmanagedType.Interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_StageTypeData Add();
        [DispId(3), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(5), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
}
