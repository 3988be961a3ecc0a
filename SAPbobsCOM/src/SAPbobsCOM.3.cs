/*
 * Declares the managed views of COM objects that handle service call solution statuses, service
 * call statuses, service call types and solution lines, so .NET code can call into an unmanaged
 * server. Each service interface returns blank data objects from GetDataInterface. The caller
 * fills them and passes them to the Add, Update, Get or Delete methods, which exchange either a
 * full record or a smaller Params key object. Params collections come back from the list methods
 * and can be walked with foreach. The XML methods let every data object be written to, or loaded
 * from, a file or string.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dual COM interface for a collection of solution status keys. DefaultMember("Item") makes
    /// Item the default member, so late-bound and VB-style callers can index the collection
    /// directly.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("9316E5DC-6A1E-4D66-A31D-40576A355AB9"), DefaultMember("Item")]
    public interface IServiceCallSolutionStatusParamsCollection : IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard COM new-enumerator id. The custom marshaler turns the returned
        /// IEnumVARIANT into a .NET IEnumerator. The new modifier hides IEnumerable.GetEnumerator
        /// so this marshaled version is the one called.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// The index is passed as a VARIANT (UnmanagedType.Struct), so any value that converts to a
        /// VARIANT gets through. The COM object decides which index values are valid and how a bad
        /// one fails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ServiceCallSolutionStatusParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        /// <summary>
        /// Returns a new Params object owned by the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ServiceCallSolutionStatusParams Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
    }

    /// <summary>
    /// For ComImport interfaces, the order in which methods are declared sets their vtable slots,
    /// and each DispId must match the server's dispatch table. Reordering methods or changing a
    /// DispId breaks calls, even though the code still compiles.
    /// </summary>
    [ComImport, Guid("AAC173E2-F851-4F94-AE33-00CC4F38FDCD"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallSolutionStatusService
    {
        /// <summary>
        /// Returns a plain IDispatch object. The caller must cast it to the data type chosen by the
        /// enum value before passing it to the Add, Update, Get or Delete methods.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        object GetDataInterface([In] ServiceCallSolutionStatusServiceDataInterfaces enumMSDI);
        /// <summary>
        /// Works like GetDataInterface, but the object is built from XML. The XML must match the
        /// server's schema, or the COM call fails with a COM exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// Takes a filled record and returns a Params object that identifies the new entry. Keep
        /// that Params object to pass to GetServiceCallSolutionStatus or
        /// DeleteServiceCallSolutionStatus later.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ServiceCallSolutionStatusParams AddServiceCallSolutionStatus([In, MarshalAs(UnmanagedType.Interface)] ServiceCallSolutionStatus pIServiceCallSolutionStatus);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        void UpdateServiceCallSolutionStatus([In, MarshalAs(UnmanagedType.Interface)] ServiceCallSolutionStatus pIServiceCallSolutionStatus);
        /// <summary>
        /// Only the key (Params) object is passed, not the full record. Update, by contrast, takes
        /// the full ServiceCallSolutionStatus.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        void DeleteServiceCallSolutionStatus([In, MarshalAs(UnmanagedType.Interface)] ServiceCallSolutionStatusParams pIServiceCallSolutionStatusParams);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        ServiceCallSolutionStatus GetServiceCallSolutionStatus([In, MarshalAs(UnmanagedType.Interface)] ServiceCallSolutionStatusParams pIServiceCallSolutionStatusParams);
        /// <summary>
        /// Returns a collection of keys only. To read a full record, pass each Params from the list
        /// to GetServiceCallSolutionStatus.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
        ServiceCallSolutionStatusParamsCollection GetServiceCallSolutionStatusList();
    }

    /// <summary>
    /// Line-based access. None of these methods takes or returns a line object, so the line they
    /// act on comes from state kept inside the COM object.
    /// </summary>
    [ComImport, Guid("FA8FD318-6971-4E8B-B6E9-959A938455C6"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallSolutions
    {
        /// <summary>
        /// LineNum is a plain 32-bit int. Any range checking happens on the COM side.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        void SetCurrentLine(int LineNum);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void Add();
        /// <summary>
        /// Takes no argument, so what it removes depends on the COM object's current state rather
        /// than on anything passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        void Delete();
    }

    /// <summary>
    /// Full service call status record, exposed only through XML round-tripping. Strings cross as
    /// BSTRs, and the file methods take a path that the COM server opens itself.
    /// </summary>
    [ComImport, Guid("0E2CBAD1-1857-4E2F-8AE4-5246D1F6725E"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallStatus
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        string GetXMLSchema();
        /// <summary>
        /// Loads the record's state from the named file. Any parse or schema error surfaces as a
        /// COM exception in .NET.
        /// </summary>
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// Key object for a service call status. It has the same XML members as the full record, but it
    /// is the type the service's Get and Delete methods take.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("5D29B8B0-A8BC-4905-B713-7DE4207A130A")]
    public interface IServiceCallStatusParams
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        string ToXMLString();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// Collection of status keys, with the same layout as the solution status collection above:
    /// indexable through Item and enumerable with foreach.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), DefaultMember("Item"), Guid("106B8134-EDB5-4417-BFAC-4A3A2A7B9419")]
    public interface IServiceCallStatusParamsCollection : IEnumerable
    {
        /// <summary>
        /// DISPID_NEWENUM (-4) marks this as the COM enumerator, and the marshaler adapts it to
        /// IEnumerator. The restricted flag hides it from type-library browsers.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// The VARIANT index is interpreted by the COM object, not checked in .NET.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ServiceCallStatusParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        ServiceCallStatusParams Add();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
    }

    /// <summary>
    /// Service interface for service call statuses. Its DispIds follow the same pattern as the
    /// solution status service: 1 to 3 create data objects, and 10 to 14 handle add, update,
    /// delete, get and list.
    /// </summary>
    [ComImport, Guid("AF0F5509-8F7B-402A-A7D5-2AC98461825F"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallStatusService
    {
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        object GetDataInterface([In] ServiceCallStatusServiceDataInterfaces enumMSDI);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// Returns the key of the added status. It can then be passed to GetServiceCallStatus or
        /// DeleteServiceCallStatus.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        ServiceCallStatusParams AddServiceCallStatus([In, MarshalAs(UnmanagedType.Interface)] ServiceCallStatus pIServiceCallStatus);
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateServiceCallStatus([MarshalAs(UnmanagedType.Interface), In] ServiceCallStatus pIServiceCallStatus);
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteServiceCallStatus([MarshalAs(UnmanagedType.Interface), In] ServiceCallStatusParams pIServiceCallStatusParams);
        /// <summary>
        /// Returns the full record for a key, for example one taken from GetServiceCallStatusList.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        ServiceCallStatus GetServiceCallStatus([MarshalAs(UnmanagedType.Interface), In] ServiceCallStatusParams pIServiceCallStatusParams);
        /// <summary>
        /// Each element of the returned collection is a ServiceCallStatusParams, not a full record.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
        ServiceCallStatusParamsCollection GetServiceCallStatusList();
    }

    /// <summary>
    /// Full service call type record. It has only XML import and export members and no typed field
    /// accessors.
    /// </summary>
    [ComImport, Guid("A68554D5-F932-4B92-980E-6060777F59F4"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallType
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
    }

    /// <summary>
    /// Key object for a service call type. Its XML members match the full type record.
    /// </summary>
    [ComImport, Guid("72274C66-4457-4D17-8F61-014F5520C434"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallTypeParams
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// Collection of service call type keys, with the default Item member and a COM enumerator.
    /// </summary>
    [ComImport, Guid("475E4307-5C54-4449-BFCA-2CCCBBEB6448"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), DefaultMember("Item")]
    public interface IServiceCallTypeParamsCollection : IEnumerable
    {
        /// <summary>
        /// Same enumerator bridging as the other collections. Removing the marshaler attribute
        /// would make foreach over this collection fail at run time.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// Index goes through as a VARIANT. Its meaning and range are set by the COM object.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ServiceCallTypeParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);
        /// <summary>
        /// Appends a new key entry to the collection and returns it for the caller to fill.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ServiceCallTypeParams Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        string GetXMLSchema();
    }
}
