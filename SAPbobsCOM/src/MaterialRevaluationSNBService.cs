/*
 * Maps a COM service object and its parameter collection into managed code so callers can reach
 * them through ordinary method calls. A caller gets a data object from the service's
 * GetDataInterface family, either by choosing its kind with the enum declared here or by building
 * it from XML. The caller then passes the object to Add or GetList, which return a parameter
 * object or a collection of them. The collection class can be enumerated with foreach, indexed
 * through its default Item member, grown with Add and written out as XML.
 */
namespace SAPbobsCOM {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;

    #pragma warning disable 1591

    #region MaterialRevaluationSNBServiceClass
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("4CD54161-42AE-434D-A0CD-1050331D2188")]
    [ComImport()]
    public class MaterialRevaluationSNBServiceClass : IMaterialRevaluationSNBService, MaterialRevaluationSNBService
    {
        /// <summary>
        /// The result comes back as a late-bound IDispatch reference typed as object, so callers
        /// cast it to the interface they need before use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()] MaterialRevaluationSNBServiceDataInterfaces enumMSDI);
        /// <summary>
        /// Takes a file path, sent to COM as a BSTR. The XML-string variant below takes the XML
        /// text itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// Takes the parameter object as a COM interface pointer and returns a
        /// MaterialRevaluationSNBParams reference. DispIds 10 and 11 are the numbers COM dispatch
        /// uses to find this method and GetList.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MaterialRevaluationSNBParams Add([In()] [MarshalAs(UnmanagedType.Interface)] MaterialRevaluationSNBParam pIMaterialRevaluationSNBParam);
        /// <summary>
        /// Takes the same kind of input as Add but returns a whole collection rather than one
        /// parameter object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MaterialRevaluationSNBParamsCollection GetList([In()] [MarshalAs(UnmanagedType.Interface)] MaterialRevaluationSNBParam pIMaterialRevaluationSNBParam);
    }
    #endregion

    #region MaterialRevaluationSNBServiceDataInterfaces
    /// <summary>
    /// The numeric values are part of the COM contract. Renumbering them changes which data object
    /// GetDataInterface is asked for.
    /// </summary>
    [Guid("4362FF23-886D-4E6E-93B4-C7318F6E0692")]
    public enum MaterialRevaluationSNBServiceDataInterfaces
    {
        mrsnbsMaterialRevaluationSNBParam = 0,
        mrsnbsMaterialRevaluationSNBParamsCollection = 1,
        mrsnbsMaterialRevaluationSNBParams = 2
    }
    #endregion

    #region MaterialRevaluationSNBParamsCollectionClass
    /// <summary>
    /// DefaultMember names Item as the default member for late-bound callers, pairing with the
    /// DispId 0 on that method.
    /// </summary>
    [DefaultMember("Item")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("E1BFF588-ABAD-4AEA-A162-8A46F59C0F41")]
    [ComImport()]
    public class MaterialRevaluationSNBParamsCollectionClass : IMaterialRevaluationSNBParamsCollection, MaterialRevaluationSNBParamsCollection, System.Collections.IEnumerable
    {
        /// <summary>
        /// DispId -4 is the COM enumerator slot. The custom marshaler wraps the returned
        /// IEnumVARIANT as a .NET IEnumerator so foreach works over the collection. FRestricted
        /// marks the member restricted in the type library.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// The index is marshaled as a VARIANT, so the index forms it accepts are decided by the
        /// COM object, not by this signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MaterialRevaluationSNBParams Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
        /// <summary>
        /// Takes no argument, unlike the service's Add, and returns a MaterialRevaluationSNBParams
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MaterialRevaluationSNBParams Add();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// ToXMLFile writes to a path, while this returns the text. The BSTR result is converted to
        /// a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    #endregion
}
