/*
 * Declares a managed proxy for a COM collection object; no member has a managed body, so each
 * extern call is forwarded by the runtime to the COM instance created from the class GUID. Callers
 * enumerate the entries with foreach, read one through Item, or append one with Add. Item and Add
 * return the PMC_ActivityData interface rather than a concrete class. The remaining three calls
 * move the collection's content out as XML text or a file, with every string crossing the boundary
 * as a BSTR.
 */
namespace SAPbobsCOM
{
    using System.Collections;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid lets managed "new" create the COM object. ClassInterfaceType.None
    /// generates no class interface, so members are reached through the listed interfaces.
    /// DefaultMember("Item") lines up with the DispId(0) on Item.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("EFB01C28-4A98-4EDA-AAAF-1EDCDCF1403B"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Reflection.DefaultMember("Item"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class PMC_ActivityCollectionClass : IPMC_ActivityCollection, PMC_ActivityCollection, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard COM new-enumerator slot. The custom marshaler turns the
        /// IEnumVARIANT returned by COM into an IEnumerator, which is what lets foreach walk the
        /// collection. FRestricted hides the method from late-bound browsing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();

        [DispId(0), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_ActivityData Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern PMC_ActivityData Add();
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
