/*
 * Declares a COM collection of ResourceCapacityParams objects that supports foreach, indexing
 * through Item, and Add. ResourceCapacityParamsCollection carries the enumeration and indexing
 * members, IResourceCapacityParamsCollection carries Add and the XML output methods, and
 * ResourceCapacityParamsCollectionClass implements both plus System.Collections.IEnumerable as
 * COM-imported externs. ResourceCapacitiesService.GetList and GetListWithFilter return this
 * collection under its memberless-of-Add interface type. Its elements are ResourceCapacityParams,
 * the type ResourceCapacitiesService.Get takes. No FromXMLFile or FromXMLString is declared, so
 * the collection's own XML support covers output and schema only.
 */
namespace SAPbobsCOM
{
    public interface ResourceCapacityParamsCollection {
        /// <summary>
        /// DispId -4 marks the COM new-enumerator member. The custom marshaler wraps the server's
        /// IEnumVARIANT in a .NET IEnumerator, so iteration steps are driven by the COM enumerator.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(-4), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable | System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// DispId 0 is the COM default member, matching DefaultMember("Item") on the class. vtIndex
        /// goes across as a VARIANT, and the server decides which index values it accepts and what
        /// an unmatched one does.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(0), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable | System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ResourceCapacityParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex
        );
    }

    public interface IResourceCapacityParamsCollection
    {
        /// <summary>
        /// Add takes no arguments and returns a ResourceCapacityParams. Because that interface has
        /// no members, changing the returned object needs a cast to IResourceCapacityParams.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ResourceCapacityParams Add(
        );

        /// <summary>
        /// With Add at DispId 2, the XML members take 3 to 5, one higher than in the single-object
        /// wrappers.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(3)]
        void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName
        );

        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ToXMLString(
        );

        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetXMLSchema(
        );
    }
    
    /// <summary>
    /// Implementing IEnumerable lets foreach run directly over an instance, and the single
    /// GetEnumerator below serves both IEnumerable and ResourceCapacityParamsCollection.
    /// DefaultMember("Item") lets languages with default members index the object without naming
    /// Item.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Runtime.InteropServices.Guid("D8ECF13F-3C0F-4D60-B009-30B4B71183B9"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Reflection.DefaultMember("Item")]
    public class ResourceCapacityParamsCollectionClass : IResourceCapacityParamsCollection, ResourceCapacityParamsCollection, System.Collections.IEnumerable
    {
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted), System.Runtime.InteropServices.DispId(-4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// The class repeats the VARIANT marshaling and DispId 0 of the interface's Item, so
        /// early-bound and late-bound indexing reach the same server member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(0)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ResourceCapacityParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// The runtime forwards this call to the COM object, and the result is wrapped for managed
        /// use under the ResourceCapacityParams interface type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ResourceCapacityParams Add();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(3)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
}
