/*
 * Declares .NET wrappers for COM coclasses, so managed code can create and call employee position,
 * role setup and employee line-info objects whose implementation lives in the unmanaged library.
 * Each class is marked ComImport and its members are extern InternalCall, so the runtime forwards
 * every call to the COM object registered under the class's Guid. Strings cross as BSTRs and
 * object arguments cross as COM interfaces. The two service classes tie the rest together: they
 * take a data object or a key params object and return its counterpart, and they list keys as a
 * params collection.
 */
namespace SAPbobsCOM {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;
    
    
    /// <summary>
    /// Data object for one employee position as the service passes it in and out.
    /// ClassInterfaceType.None means no extra class interface is generated, so callers reach it
    /// only through the interfaces it implements. FCanCreate marks the coclass as creatable.
    /// </summary>
    [ComImport()]
    [Guid("6488E7DD-658D-477E-80E2-B1F3241A406F")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class EmployeePositionClass : IEmployeePosition, EmployeePosition {
        
        /// <summary>
        /// DispId values are the dispatch numbers of the COM type, and late-bound callers select a
        /// member by this number. Changing one would send their calls to a different member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        /// <summary>
        /// The returned BSTR is converted to a managed string. ToXMLString and FromXMLString form a
        /// round trip, so text produced here can be loaded back into an object of the same class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        /// <summary>
        /// Mirrors ToXMLFile. Both take only a file name, so the COM object does the reading and
        /// writing rather than managed code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In(), MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// Key object for an employee position. The service's Get and Delete take one and Add returns
    /// one, so it is the handle used to name a stored position. It has the same five XML members
    /// and dispatch numbers as the data class.
    /// </summary>
    [ComImport()]
    [Guid("C62D0A87-7EC1-4ED8-B60E-2F13A12543BE")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class EmployeePositionParamsClass : IEmployeePositionParams, EmployeePositionParams {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In(), MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// Collection of position params returned by the service's GetList. DefaultMember("Item") makes
    /// Item the default member for late-bound callers, and IEnumerable lets C# walk the collection
    /// with foreach. It offers export and schema members but no From methods, and those members sit
    /// at DispIds 3 to 5 because Item and Add use 0 and 2.
    /// </summary>
    [ComImport()]
    [Guid("8D91CC2B-1D37-4663-BB43-C6E5C9210959")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    public class EmployeePositionParamsCollectionClass : IEmployeePositionParamsCollection, EmployeePositionParamsCollection, System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId -4 is the standard COM number for the enumerator member. The custom marshaler
        /// wraps the IEnumVARIANT returned by COM into a managed IEnumerator, which is what makes
        /// foreach work. FRestricted hides the member from scripting and object browsers.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, " +
            "CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// The index is marshaled as a VARIANT (UnmanagedType.Struct on an object), so it carries
        /// whatever index type the COM collection accepts. The result comes back as the
        /// EmployeePositionParams interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeePositionParams Item([In(), MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        /// <summary>
        /// Takes no argument and returns the new entry, so the caller fills in the returned object
        /// instead of building one and passing it in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeePositionParams Add();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    
    /// <summary>
    /// Service entry point for positions. A typical flow is to fill an EmployeePosition, pass it to
    /// Add and keep the returned params. Later, pass those params to Get to fetch the position,
    /// change it and send it to Update, or pass them to Delete.
    /// </summary>
    [ComImport()]
    [Guid("77E09406-6543-4D75-A8AD-7A535ACD2503")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class EmployeePositionServiceClass : IEmployeePositionService, EmployeePositionService {
        
        /// <summary>
        /// Returns a data object of the kind chosen by the enum argument, for example
        /// epsEmployeePosition (0) for a position to pass to Add. The result is typed only as an
        /// IDispatch object, so the caller must cast it to the matching interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()] EmployeePositionServiceDataInterfaces enumMSDI);
        
        /// <summary>
        /// No enum is passed here, so the caller must know which kind of object the XML describes
        /// before casting the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In(), MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// Returns the full EmployeePosition for the key held in the params object. After changes,
        /// that returned object is what Update expects back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeePosition Get([In(), MarshalAs(UnmanagedType.Interface)] EmployeePositionParams pIEmployeePositionParams);
        
        /// <summary>
        /// Returns a params object for the newly stored position, which is the key that later Get
        /// and Delete calls need.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeePositionParams Add([In(), MarshalAs(UnmanagedType.Interface)] EmployeePosition pIEmployeePosition);
        
        /// <summary>
        /// Update returns nothing. A failed HRESULT from the COM side surfaces as an exception
        /// rather than as a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern void Update([In(), MarshalAs(UnmanagedType.Interface)] EmployeePosition pIEmployeePosition);
        
        /// <summary>
        /// Takes the params object, not the data object, so a position can be removed with only its
        /// key, for example an entry taken from GetList.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern void Delete([In(), MarshalAs(UnmanagedType.Interface)] EmployeePositionParams pIEmployeePositionParams);
        
        /// <summary>
        /// Takes no filter and returns params rather than full positions. Each entry must be passed
        /// to Get to load that position's data.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeePositionParamsCollection GetList();
    }
    
    /// <summary>
    /// Selector for GetDataInterface, with each member naming one of the three position classes
    /// above. Its integer value is what crosses to COM, so the numbers must stay as they are.
    /// </summary>
    [Guid("7A0A556C-6811-4B4D-9B36-00274B52E7CE")]
    public enum EmployeePositionServiceDataInterfaces {
        
        epsEmployeePosition = 0,
        
        epsEmployeePositionParamsCollection = 1,
        
        epsEmployeePositionParams = 2,
    }
    
    /// <summary>
    /// Its two declared members work on numbered lines: SetCurrentLine selects a line by LineNum,
    /// and Add adds one.
    /// </summary>
    [ComImport()]
    [Guid("9E334DDA-DD14-48A7-8482-292392B27A13")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class EmployeePrevEmpoymentInfoClass : IEmployeePrevEmpoymentInfo, EmployeePrevEmpoymentInfo {
        
        /// <summary>
        /// LineNum has no marshaling attribute, so it crosses to COM as a plain 32-bit integer
        /// passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void SetCurrentLine(int LineNum);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void Add();
    }
    
    /// <summary>
    /// Uses the same two-member line pattern and the same dispatch numbers, 3 and 4, as the
    /// previous-employment class.
    /// </summary>
    [ComImport()]
    [Guid("3FF527E2-2FBB-4F74-BBF9-C0EDBF44E63C")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class EmployeeReviewsInfoClass : IEmployeeReviewsInfo, EmployeeReviewsInfo {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void SetCurrentLine(int LineNum);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void Add();
    }
    
    /// <summary>
    /// Data object for one employee role setup, which the roles service reads and writes. It has
    /// the same XML round-trip members at DispIds 1 to 5 as the position data object.
    /// </summary>
    [ComImport()]
    [Guid("1D5336D5-065A-44D3-AFCC-D8BBEFB03234")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class EmployeeRoleSetupClass : IEmployeeRoleSetup, EmployeeRoleSetup {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In(), MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// Key object for a role setup. The roles service returns one from AddEmployeeRoleSetup and
    /// takes one in GetEmployeeRoleSetup and DeleteEmployeeRoleSetup.
    /// </summary>
    [ComImport()]
    [Guid("C04822E7-C6E2-46D3-94FC-712AFB757912")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class EmployeeRoleSetupParamsClass : IEmployeeRoleSetupParams, EmployeeRoleSetupParams {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In(), MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// Collection of role setup params returned by GetEmployeeRoleSetupList. It uses the same Item
    /// default member, enumerator and numbering as the position params collection.
    /// </summary>
    [ComImport()]
    [Guid("879F8B93-27BD-48D8-BFB9-34F47B572F48")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    public class EmployeeRoleSetupParamsCollectionClass : IEmployeeRoleSetupParamsCollection, EmployeeRoleSetupParamsCollection, System.Collections.IEnumerable {
        
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, " +
            "CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// The index again crosses as a VARIANT, and the entry comes back typed as
        /// EmployeeRoleSetupParams.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeeRoleSetupParams Item([In(), MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeeRoleSetupParams Add();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    
    /// <summary>
    /// Role lines put the same two line members at DispIds 6 and 7, where the other info classes
    /// use 3 and 4, so dispatch numbers cannot be copied between these classes.
    /// </summary>
    [ComImport()]
    [Guid("E644A5ED-C97E-4EE8-8191-E20EBC9508AB")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class EmployeeRolesInfoClass : IEmployeeRolesInfo, EmployeeRolesInfo {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern void SetCurrentLine(int LineNum);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern void Add();
    }
    
    /// <summary>
    /// Roles setup service with the same shape as the position service. Its operations carry the
    /// object name, as in AddEmployeeRoleSetup, and its list method is GetEmployeeRoleSetupList.
    /// </summary>
    [ComImport()]
    [Guid("1E3842BA-EAE5-4CAC-A134-0328B7986BBC")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class EmployeeRolesSetupServiceClass : IEmployeeRolesSetupService, EmployeeRolesSetupService {
        
        /// <summary>
        /// Takes the roles enum, not the position enum, and because the parameter is typed, passing
        /// the other enum does not compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()] EmployeeRolesSetupServiceDataInterfaces enumMSDI);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In(), MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In(), MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// Add, update, delete, get and list take DispIds 10 to 14 in that order. In the position
        /// service Get is 10 and Add is 11, so late-bound callers must use each service's own
        /// numbers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeeRoleSetupParams AddEmployeeRoleSetup([In(), MarshalAs(UnmanagedType.Interface)] EmployeeRoleSetup pIEmployeeRoleSetup);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        public virtual extern void UpdateEmployeeRoleSetup([In(), MarshalAs(UnmanagedType.Interface)] EmployeeRoleSetup pIEmployeeRoleSetup);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern void DeleteEmployeeRoleSetup([In(), MarshalAs(UnmanagedType.Interface)] EmployeeRoleSetupParams pIEmployeeRoleSetupParams);
        
        /// <summary>
        /// Returns the full role setup for a key. To save edits, pass the changed object to
        /// UpdateEmployeeRoleSetup.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeeRoleSetup GetEmployeeRoleSetup([In(), MarshalAs(UnmanagedType.Interface)] EmployeeRoleSetupParams pIEmployeeRoleSetupParams);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EmployeeRoleSetupParamsCollection GetEmployeeRoleSetupList();
    }
    
    /// <summary>
    /// The values 0 to 2 follow the position enum member for member, but the two enums are distinct
    /// types and are not interchangeable.
    /// </summary>
    [Guid("57313609-8D47-4EDC-B46E-4F00191D4720")]
    public enum EmployeeRolesSetupServiceDataInterfaces {
        
        erssEmployeeRoleSetup = 0,
        
        erssEmployeeRoleSetupParamsCollection = 1,
        
        erssEmployeeRoleSetupParams = 2,
    }
    
    /// <summary>
    /// Savings payment line info, with the same SetCurrentLine and Add pair at DispIds 3 and 4 as
    /// the previous-employment and reviews classes.
    /// </summary>
    [ComImport()]
    [Guid("9AF2EEA5-78E2-4CE5-A748-29C849AD9096")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class EmployeeSavingsPaymentInfoClass : IEmployeeSavingsPaymentInfo, EmployeeSavingsPaymentInfo {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void SetCurrentLine(int LineNum);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void Add();
    }
}
