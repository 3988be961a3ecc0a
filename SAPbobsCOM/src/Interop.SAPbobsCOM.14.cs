/*
 * Declares managed views of COM interfaces so .NET code can call objects served by a COM
 * component, with no managed method bodies at all. Each interface is tied to its COM counterpart
 * by its Guid, and each method is InternalCall with a DispId, so the runtime forwards a call
 * through the vtable or, when the caller binds late, through IDispatch using that number. Strings
 * cross as BSTRs, indexes as VARIANTs and returned objects as interface pointers. For ComImport
 * interfaces the declaration order of members fixes their vtable slots, so member order is part of
 * the binary contract.
 */
namespace SAPbobsCOM
{
    /// <summary>
    /// ComImport with this Guid makes the interface a COM IID: casting a COM object to it runs
    /// QueryInterface for that IID, and a refused query surfaces as InvalidCastException. FDual
    /// with FDispatchable marks it as callable both through the vtable and through IDispatch.
    /// DefaultMember("Item") exposes Item as the default member, matching DispId 0 below.
    /// Inheriting IEnumerable lets foreach work on it.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.Guid("C9A715AF-2AEF-4086-9391-2B23ACA4EEAD")]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Reflection.DefaultMember("Item")]
    public interface IUserGroupsParams : System.Collections.IEnumerable
    {
        /// <summary>
        /// Redeclared with new so the COM collection's own enumerator occupies this slot instead of
        /// the inherited IEnumerable method. DispId -4 is the standard COM new-enum id, and
        /// FRestricted hides it from type browsers and scripting. The custom marshaler wraps the
        /// IEnumVARIANT handed back by the COM side in a managed IEnumerator. Current is typed
        /// object, so each element must be cast to UserGroupParams.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [global::System.Runtime.InteropServices.DispId(-4)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomM" +
            "arshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// DispId 0 is the COM default-value id, so late-bound callers can index the collection
        /// directly. vtIndex is object marshaled with UnmanagedType.Struct, which sends it as a
        /// VARIANT: a boxed int arrives as VT_I4 and a string as VT_BSTR. The COM server decides
        /// which index kinds it accepts and what an out-of-range index does. A failing HRESULT is
        /// raised as COMException, because PreserveSig is not set.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(0)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        SAPbobsCOM.UserGroupParams Item([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.In()] object vtIndex);
        /// <summary>
        /// Takes no arguments and hands back a UserGroupParams interface pointer wrapped in a
        /// runtime callable wrapper. Errors reported by the server arrive as exceptions, not as a
        /// null return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(2)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        SAPbobsCOM.UserGroupParams Add();
        /// <summary>
        /// The path is an [In] BSTR and the method returns void. Success is therefore signalled
        /// only by the absence of an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// The marshaler copies the returned BSTR into a managed string and frees the native one,
        /// so the caller never owns native memory here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(4)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ToXMLString();
        /// <summary>
        /// DispIds 3, 4 and 5 are what late-bound callers use. Renumbering them would break
        /// IDispatch calls even though vtable calls would still reach the same slots.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(5)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetXMLSchema();
    }

    /// <summary>
    /// Unlike the collection interfaces, this one has no enumerator and no default member. It is a
    /// single-object view: Add and Remove return an int besides the HRESULT, and GetByKey takes a
    /// two-part key.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("913C6394-89AD-47A9-9390-1B8686E65312")]
    public interface IUserKeysMD
    {
        /// <summary>
        /// Because PreserveSig is not set, the runtime checks the COM method's HRESULT and throws
        /// on failure. The int seen here is the method's retval output, so inspecting it is a
        /// separate step from catching exceptions.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        int Add();
        /// <summary>
        /// Takes no argument, so any target can only come from state the COM object already holds.
        /// It uses the same int-plus-HRESULT convention as Add.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        int Remove();
        /// <summary>
        /// The key has two parts: TableName as an [In] BSTR and KeyIndex as a by-value int. Neither
        /// is written back. The bool return is marshaled as VARIANT_BOOL, the default for bool in
        /// COM interface methods.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(4)]
        bool GetByKey([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string TableName, [global::System.Runtime.InteropServices.In()] int KeyIndex);
        /// <summary>
        /// FileName is both In and Out, so the path goes to the server and the string it leaves
        /// behind is copied back into the caller's variable. The variable may differ after the
        /// call, and a ref argument needs an assignable variable, not a literal.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(5)]
        void SaveXML([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref string FileName);
        /// <summary>
        /// The returned XML is a managed copy of the BSTR. Changing it does not affect the COM
        /// object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(14)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetAsXML();
        /// <summary>
        /// Unlike SaveXML, FileName here is in-only, so the caller's string is never updated.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(15)]
        void SaveToFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string FileName);
    }

    /// <summary>
    /// Exposes just two void operations with no return value to check. Any rejection by the server
    /// therefore surfaces only as a COMException.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("ED79A1AF-2F5B-418E-A90C-1F504B49E364")]
    public interface IUserKeysMD_Elements
    {
        /// <summary>
        /// Returns nothing. Any state it changes lives in the COM object, so later calls on the
        /// same wrapper are needed to observe it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        void Add();
        /// <summary>
        /// LineNum is passed by value as a 32-bit int with no managed-side range check. The server
        /// alone decides whether values such as -1 or a number past the end are accepted, and a
        /// refusal arrives as COMException.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        void SetCurrentLine(int LineNum);
    }

    /// <summary>
    /// Pairs an int-keyed GetByKey with int-returning Add, Update and Remove, plus three XML
    /// outputs. Its DispIds run 1, 2, 3, 6, 7, 8, 9. Late-bound callers must use these exact
    /// numbers, which differ from IUserKeysMD even for members with the same name.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.Guid("DF33FA96-E656-4AF6-A877-AAC7D5A8D586")]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IUserLanguages
    {
        /// <summary>
        /// In-only path, unlike the ref parameter of SaveXML just below. That difference is why the
        /// two cannot be swapped for each other at call sites.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        void SaveToFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// pbstrFileName is In and Out: the server may rewrite the string, and the new value is
        /// copied into the caller's variable after the call returns.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(2)]
        void SaveXML([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref string pbstrFileName);
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetAsXML();
        /// <summary>
        /// lCode is an int by value, so a string key used elsewhere in this namespace cannot be
        /// passed here. The bool result comes back as VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(6)]
        bool GetByKey([global::System.Runtime.InteropServices.In()] int lCode);
        /// <summary>
        /// The int result is the retval, separate from the HRESULT. A failing HRESULT throws before
        /// this value reaches the caller.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(7)]
        int Add();
        /// <summary>
        /// Takes no key and follows the same int-plus-HRESULT convention as Add. Which record it
        /// affects depends on state the COM object already holds.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(8)]
        int Update();
        /// <summary>
        /// Has no parameters, like Update, so the caller cannot name a target in this call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(9)]
        int Remove();
    }

    /// <summary>
    /// An XML round-trip surface: ToXMLFile and ToXMLString write out, FromXMLFile and
    /// FromXMLString read in, and GetXMLSchema returns a schema string. IUserMenuItem and
    /// IUserMenuParams declare the same five members at the same DispIds, but each has its own
    /// Guid. A wrapper cast to one is therefore not castable to another unless the server answers
    /// QueryInterface for that IID too.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.Guid("91B68A10-74AD-4FAC-98F5-746FDD45D957")]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IUserLicenseParams
    {
        /// <summary>
        /// The file path is an [In] BSTR and nothing is returned, so only an exception signals
        /// failure.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// The returned BSTR becomes a managed string owned by the caller, and the native copy is
        /// freed by the marshaler.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(2)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ToXMLString();
        /// <summary>
        /// Returns a string only. Checking an XML payload against this schema, if needed, is work
        /// the caller does with .NET XML APIs.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetXMLSchema();
        /// <summary>
        /// Returns void, so whatever the file holds is taken into the object itself, not returned.
        /// Unreadable input can only be reported through a COMException.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(4)]
        void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// The XML travels as a BSTR of UTF-16 characters. It is the string-based counterpart of
        /// FromXMLFile and uses the same void, exception-on-failure convention.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(5)]
        void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrXML);
    }

    /// <summary>
    /// Same XML round-trip shape and DispIds 1–5 as IUserLicenseParams. It has a different IID, and
    /// elements returned by IUserMenuItems are typed as UserMenuItem.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("3FF28329-D3E0-4DB0-AFA3-38409E9E8BD2")]
    public interface IUserMenuItem
    {
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(2)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ToXMLString();
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetXMLSchema();
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(4)]
        void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(5)]
        void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrXML);
    }

    /// <summary>
    /// A second enumerable COM collection, built like IUserGroupsParams with DispId -4 enumerator,
    /// DispId 0 Item, Add and XML outputs. It additionally exposes Remove at DispId 6.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("E47A46CE-64EC-439A-B3C3-EFDDC23393F0")]
    [global::System.Reflection.DefaultMember("Item")]
    public interface IUserMenuItems : System.Collections.IEnumerable
    {
        /// <summary>
        /// Elements enumerated through the marshaled IEnumVARIANT arrive as object and must be cast
        /// to UserMenuItem.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [global::System.Runtime.InteropServices.DispId(-4)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomM" +
            "arshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// Default member at DispId 0. The VARIANT index follows the same marshaling as in
        /// IUserGroupsParams, so a boxed int and a string reach the server as different VARIANT
        /// types.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(0)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        SAPbobsCOM.UserMenuItem Item([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.In()] object vtIndex);
        /// <summary>
        /// Returns the UserMenuItem interface pointer handed back by the server, wrapped for
        /// managed use.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(2)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        SAPbobsCOM.UserMenuItem Add();
        /// <summary>
        /// Collection-level XML output to a file: in-only BSTR path, void return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// Returns the XML as a managed string copy.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(4)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ToXMLString();
        /// <summary>
        /// Same BSTR return rules as ToXMLString.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(5)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetXMLSchema();
        /// <summary>
        /// Takes its index as a VARIANT marshaled the same way as Item. Whether it accepts the same
        /// kinds of index, and what happens on an unknown one, is decided by the server and
        /// reported as COMException.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(6)]
        void Remove([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.In()] object vtIndex);
    }

    /// <summary>
    /// Same five XML members and DispIds as IUserLicenseParams under its own IID. An object of this
    /// type is what GetUserMenu and UpdateUserMenu take as their params argument.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("6446D947-9BED-41FE-876C-B89334D5D85F")]
    public interface IUserMenuParams
    {
        /// <summary>
        /// In-only path, void return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// The returned BSTR is copied to a managed string and freed natively.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(2)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ToXMLString();
        /// <summary>
        /// Schema comes back as a managed string copy.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetXMLSchema();
        /// <summary>
        /// Returns void; failure arrives as exception only.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(4)]
        void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// XML goes in as a BSTR and loads into this object in place.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(5)]
        void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrXML);
    }

    /// <summary>
    /// The only interface here whose methods take other interfaces of this namespace as arguments.
    /// It links UserMenuParams and UserMenuItems: the Get methods return a UserMenuItems
    /// collection, and the Update methods send one back.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("FF87B29E-5D38-4901-A443-8672387A200A")]
    public interface IUserMenuService
    {
        /// <summary>
        /// The result is marshaled as IDispatch and typed object, so the caller must cast it to the
        /// interface it expects. The cast runs QueryInterface, and a mismatch throws
        /// InvalidCastException. The enum argument is passed by value as its underlying integer.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterface([global::System.Runtime.InteropServices.In()] SAPbobsCOM.UserMenuServiceDataInterfaces enumMSDI);
        /// <summary>
        /// Like GetDataInterface, but the object is built from an XML file given as an [In] BSTR
        /// path. It is still returned as untyped IDispatch.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(2)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrFileName);
        /// <summary>
        /// String-input twin of GetDataInterfaceFromXMLFile, with the same untyped IDispatch
        /// result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(3)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string bstrXMLString);
        /// <summary>
        /// Takes a UserMenuParams interface pointer and returns a UserMenuItems collection. A null
        /// argument crosses as a null pointer, and the server decides how to treat it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(10)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        SAPbobsCOM.UserMenuItems GetUserMenu([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] [global::System.Runtime.InteropServices.In()] SAPbobsCOM.UserMenuParams pIUserMenuParams);
        /// <summary>
        /// Both arguments are [In] interface pointers and nothing is returned. Changes made to the
        /// collection before this call are what the server receives, and failure is only an
        /// exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(11)]
        void UpdateUserMenu([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] [global::System.Runtime.InteropServices.In()] SAPbobsCOM.UserMenuParams pIUserMenuParams, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] [global::System.Runtime.InteropServices.In()] SAPbobsCOM.UserMenuItems pIUserMenuItems);
        /// <summary>
        /// Parameterless counterpart of GetUserMenu: no UserMenuParams is involved, and it returns
        /// a UserMenuItems collection.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(12)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        SAPbobsCOM.UserMenuItems GetCurrentUserMenu();
        /// <summary>
        /// Counterpart of UpdateUserMenu without a params argument. Pass the items collection as an
        /// [In] interface pointer; nothing comes back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(13)]
        void UpdateCurrentUserMenu([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] [global::System.Runtime.InteropServices.In()] SAPbobsCOM.UserMenuItems pIUserMenuItems);
    }

    /// <summary>
    /// One of six line-cursor interfaces in this namespace with just SetCurrentLine and Add. Their
    /// DispIds differ: 6/7 here, 8/9, 6/7, 7/8, 7/8 and 6/7 in the others. Late-bound callers must
    /// use each interface's own numbers.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("9ED8B1B4-4E9D-4518-9A4B-A1E1CE1BBA3E")]
    public interface IUserObjectMD_ChildTables
    {
        /// <summary>
        /// LineNum is a by-value int with no managed range check; the server validates it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(6)]
        void SetCurrentLine(int LineNum);
        /// <summary>
        /// Void return, so only an exception reports a refusal.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(7)]
        void Add();
    }

    /// <summary>
    /// Same two-member shape as IUserObjectMD_ChildTables but at DispIds 8 and 9, under its own
    /// IID.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("F09D2D1D-1BB3-4D09-946B-71AE1263D6AC")]
    public interface IUserObjectMD_EnhancedFormColumns
    {
        /// <summary>
        /// LineNum is passed by value; out-of-range handling is up to the server.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(8)]
        void SetCurrentLine(int LineNum);
        /// <summary>
        /// Returns nothing. Any effect is visible only through the COM object's state.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(9)]
        void Add();
    }

    /// <summary>
    /// Two-member line-cursor interface at DispIds 6 and 7, the same numbers as
    /// IUserObjectMD_ChildTables but a different IID.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("069A0AEA-9F3F-458F-BE26-0543D7A3EEFD")]
    public interface IUserObjectMD_FindColumns
    {
        /// <summary>
        /// By-value int, not checked on the managed side.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(6)]
        void SetCurrentLine(int LineNum);
        /// <summary>
        /// Void; a failing HRESULT throws COMException.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(7)]
        void Add();
    }

    /// <summary>
    /// Line-cursor interface at DispIds 7 and 8.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("0C607D21-E148-42CE-AF58-E8C38EB26275")]
    public interface IUserObjectMD_FormColumns
    {
        /// <summary>
        /// LineNum passes unchanged to the server.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(7)]
        void SetCurrentLine(int LineNum);
        /// <summary>
        /// Void return; errors come only as exceptions.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(8)]
        void Add();
    }

    /// <summary>
    /// Record-style interface keyed by a string Code. Add, Update and Remove return ints besides
    /// the HRESULT, and it offers two XML outputs. Its DispIds are 15–18, 38 and 39.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("2E2720A5-8F7C-45D3-BF5A-DD5BE3769F84")]
    public interface IUserObjectsMD
    {
        /// <summary>
        /// The int return is the retval, separate from the HRESULT, which the runtime turns into an
        /// exception on failure.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(15)]
        int Add();
        /// <summary>
        /// Code is an [In] BSTR. The bool result is marshaled as VARIANT_BOOL, and a server-side
        /// error throws instead of returning false.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(16)]
        bool GetByKey([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] string Code);
        /// <summary>
        /// Has no parameters, so the target comes from state already held by the COM object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(17)]
        int Update();
        /// <summary>
        /// Same no-argument, int-plus-HRESULT convention as Update.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(18)]
        int Remove();
        /// <summary>
        /// FileName is In and Out: the caller's variable receives whatever string the server leaves
        /// in it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(38)]
        void SaveXML([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref string FileName);
        /// <summary>
        /// XML comes back as a managed string copy of the BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(39)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetAsXML();
    }

    /// <summary>
    /// Two-member line-cursor interface at DispIds 7 and 8, under its own IID.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("2CDE8AC0-68D7-4C58-AAA4-D9C1947B2FBF")]
    public interface IUserPermission
    {
        /// <summary>
        /// LineNum is by value; the server alone validates it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(7)]
        void SetCurrentLine(int LineNum);
        /// <summary>
        /// Void; failure is reported by exception only.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(8)]
        void Add();
    }

    /// <summary>
    /// Line-cursor interface at DispIds 6 and 7.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("24464254-073D-4148-A045-3CFDB71DE48C")]
    public interface IUserPermissionForms
    {
        /// <summary>
        /// LineNum is a 32-bit int by value with no managed bounds check.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(6)]
        void SetCurrentLine(int LineNum);
        /// <summary>
        /// Returns nothing; a server refusal surfaces as COMException.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(7)]
        void Add();
    }
}
