/*
 * Declares .NET bindings to a COM type library: enums whose integer values pick a data interface
 * or option, and ComImport classes whose extern methods the runtime forwards to a COM object by
 * dispatch number. The service classes follow one flow. GetDataInterface takes an enum value and
 * returns an untyped object that the caller casts, fills and passes to Add or Update. Add returns
 * a params object, which Get and Delete accept. Most data and params classes also convert to and
 * from XML strings or files. No state is held on the managed side.
 */
namespace SAPbobsCOM {
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Members are numbered implicitly from zero in declaration order, so etsEmployeeTransfer is 0
    /// and etsEmployeeTransferParams is 4. Only that number crosses to COM, so inserting or
    /// reordering members changes which data interface is requested. The Guid ties the enum to its
    /// definition in the type library.
    /// </summary>
    [Guid("641B89CD-7A4F-4265-8605-2FCB218764C6")]
    public enum EmployeeTransfersServiceDataInterfaces {
        
        /// <summary>
        /// EmployeeTransfer tables
        /// </summary>
        etsEmployeeTransfer,
        
        /// <summary>
        /// EmployeeTransferDetails tables
        /// </summary>
        etsEmployeeTransferDetails,
        
        /// <summary>
        /// EmployeeTransferDetail tables
        /// </summary>
        etsEmployeeTransferDetail,
        
        /// <summary>
        /// EmployeeTransfersParams tables
        /// </summary>
        etsEmployeeTransfersParams,
        
        /// <summary>
        /// EmployeeTransferParams tables
        /// </summary>
        etsEmployeeTransferParams,
    }
    
    #pragma warning disable 1591
    
    /// <summary>
    /// The values are etNoEndDate 0, etByCounter 1 and etByDate 2. The type library knows members
    /// only by position, so the order must stay as it is.
    /// </summary>
    [Guid("30971C35-DD3A-46A1-A36B-53BCF61BD92B")]
    public enum EndTypeEnum {
        
        etNoEndDate,
        
        etByCounter,
        
        etByDate,
    }

    /// <summary>
    /// These values are passed to EnhancedDiscountGroupsServiceClass.GetDataInterface. For example,
    /// edgsEnhancedDiscountGroupParams is 2, so requesting it sends 2 to COM.
    /// </summary>
    [Guid("987410C6-36AA-4A11-BF5C-2DE0EE61B0EA")]
    public enum EnhancedDiscountGroupsServiceDataInterfaces {
        
        /// <summary>
        /// EnhancedDiscountGroup tables
        /// </summary>
        edgsEnhancedDiscountGroup,
        
        /// <summary>
        /// EnhancedDiscountGroupCollectionParams tables
        /// </summary>
        edgsEnhancedDiscountGroupCollectionParams,
        
        /// <summary>
        /// EnhancedDiscountGroupParams tables
        /// </summary>
        edgsEnhancedDiscountGroupParams,
    }
    
    /// <summary>
    /// ierFromInovice is 0 and ierCurrentRate is 1. The spelling of a member name has no effect on
    /// the value COM receives; only its position does.
    /// </summary>
    [Guid("60749AF0-E378-44C3-B235-AD8CAFD674C4")]
    public enum ExchangeRateSelectEnum {
        
        ierFromInovice,
        
        ierCurrentRate,
    }
    
    /// <summary>
    /// emaIndividual is 0 and emaAccumulated is 1, both implicit.
    /// </summary>
    [Guid("7305FD3E-2349-11E7-93AE-92361F002671")]
    public enum ExemptionMaxAmountValidationTypeEnum {
        
        emaIndividual,
        
        emaAccumulated,
    }
    
    /// <summary>
    /// This enum selects what ExpenseTypeServiceClass.GetDataInterface returns: etsExpenseTypeData
    /// is 0 and etsExpenseTypeParams is 1.
    /// </summary>
    [Guid("CAC07997-9552-45A2-AE49-CB404DA2E1BC")]
    public enum ExpenseTypeServiceDataInterfaces {
        
        /// <summary>
        /// ExpenseTypeData tables
        /// </summary>
        etsExpenseTypeData,
        
        /// <summary>
        /// ExpenseTypeParams tables
        /// </summary>
        etsExpenseTypeParams,
    }

    /// <summary>
    /// Because of ComImport and FCanCreate, `new EmployeesInfoClass()` asks COM to create the
    /// object whose CLSID is this Guid. Every member is an extern stub that the runtime fills in
    /// with the COM call. ClassInterfaceType.None stops .NET from generating a class interface, so
    /// callers reach the object through IEmployeesInfo or EmployeesInfo.
    /// </summary>
    [Guid("EB49B71E-C20E-4D6D-8ECD-A641B0BAAA35")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class EmployeesInfoClass : IEmployeesInfo, EmployeesInfo {
        
        /// <summary>
        /// A DispId is the number a late-bound caller uses to reach a member. In this class the
        /// numbers jump from 5 to 8 and then to 72, because they must match the type library rather
        /// than run in sequence. Add returns the COM method's int result unchanged.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Add();
        
        /// <summary>
        /// With In, Out and ref, FileName is marshaled as a BSTR in both directions, so the
        /// caller's variable may hold a different string after the call.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SaveXML([In()][Out()][MarshalAs(UnmanagedType.BStr)] ref string FileName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Update();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Remove();
        
        /// <summary>
        /// The key is passed as an int. GetByKey reports through a bool, unlike the int results of
        /// Add, Update and Remove.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetByKey([In()] int EmployeeID);
        
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Close();
        
        /// <summary>
        /// The BSTR that GetAsXML returns is converted to a managed string. SaveToFile takes its
        /// path by value, unlike SaveXML, which passes the path by ref.
        /// </summary>
        [DispId(72)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsXML();
        
        [DispId(73)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SaveToFile([In()][MarshalAs(UnmanagedType.BStr)] string FileName);
    }

    /// <summary>
    /// This is the record object for the discount-group service. GetDataInterface or its XML
    /// variants supply one, Get returns one, and Add and Update take one.
    /// </summary>
    [Guid("DBFCF41D-C2F0-46DA-9241-EB6C2E9D2E84")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class EnhancedDiscountGroupClass : IEnhancedDiscountGroup, EnhancedDiscountGroup {
        
        /// <summary>
        /// ToXMLFile and ToXMLString write the object out, GetXMLSchema returns schema text, and
        /// FromXMLFile and FromXMLString load the object back in. Every string crosses as a BSTR.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// DefaultMember("Item") makes Item the member used when a late-bound caller indexes the object
    /// without naming a method, which matches the DispId 0 on Item. Implementing IEnumerable lets
    /// foreach walk the collection.
    /// </summary>
    [Guid("831868B2-3E22-431D-AEC2-240B6D5450A5")]
    [DefaultMember("Item")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class EnhancedDiscountGroupCollectionParamsClass : IEnhancedDiscountGroupCollectionParams, EnhancedDiscountGroupCollectionParams, System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId -4 is the standard COM number for a new enumerator. The custom marshaler wraps
        /// the enumerator that COM returns in a managed IEnumerator, and foreach relies on that
        /// wrapper. FRestricted marks the member as restricted in the type library.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshal" +
            "er, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1" +
            "1d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// vtIndex is marshaled as a VARIANT, so its managed type is object, and the element comes
        /// back typed as EnhancedDiscountGroupParams.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EnhancedDiscountGroupParams Item([In()][MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        /// <summary>
        /// Add takes no arguments and returns an EnhancedDiscountGroupParams object from COM.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EnhancedDiscountGroupParams Add();
        
        /// <summary>
        /// This class has only XML output and a schema. These DispIds start at 3 because Item and
        /// Add hold 0 and 2, so they differ from the numbers the same method names carry in
        /// EnhancedDiscountGroupClass.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }

    /// <summary>
    /// This is the key object for the discount-group service. Get and Delete take one, Add returns
    /// one, and Item on the collection from GetList yields them.
    /// </summary>
    [Guid("45BC32C6-929F-4414-A0BB-CCDE0A74B01D")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class EnhancedDiscountGroupParamsClass : IEnhancedDiscountGroupParams, EnhancedDiscountGroupParams {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// This is the entry point for the discount-group service. The three GetDataInterface members
    /// use DispIds 1 to 3 and the record operations use 10 to 14, and each number must match the
    /// type library.
    /// </summary>
    [Guid("98ED137E-B156-4E33-BF82-3AD8AF25DA89")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class EnhancedDiscountGroupsServiceClass : IEnhancedDiscountGroupsService, EnhancedDiscountGroupsService {
        
        /// <summary>
        /// enumMSDI crosses as its integer value. The result is marshaled from IDispatch to object,
        /// so the caller casts it to the interface it expects; a wrong guess fails at the cast, not
        /// here.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()]EnhancedDiscountGroupsServiceDataInterfaces enumMSDI);
        
        /// <summary>
        /// This reads XML from the named file and returns an untyped object, which the caller casts
        /// just as with GetDataInterface.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// Get maps a params object to a data object, and Add maps a data object to a params
        /// object. The params object returned by Add is of the type that Get and Delete accept.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EnhancedDiscountGroup Get([In()][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroupParams pIEnhancedDiscountGroupParams);
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EnhancedDiscountGroupParams Add([In()][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroup pIEnhancedDiscountGroup);
        
        /// <summary>
        /// Update and Delete return void, so their outcome is not a return value. A failing HRESULT
        /// from a COM call like these is surfaced by interop as a thrown exception.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Update([In()][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroup pIEnhancedDiscountGroup);
        
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Delete([In()][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroupParams pIEnhancedDiscountGroupParams);
        
        /// <summary>
        /// GetList takes no arguments and returns a collection that foreach can walk through
        /// EnhancedDiscountGroupCollectionParamsClass.GetEnumerator.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern EnhancedDiscountGroupCollectionParams GetList();
    }

    /// <summary>
    /// This is the record object for ExpenseTypeServiceClass, with the same five XML members at
    /// DispIds 1 to 5 as EnhancedDiscountGroupClass.
    /// </summary>
    [Guid("76B67926-2A2E-4E38-B044-E5696537333C")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class ExpenseTypeDataClass : IExpenseTypeData, ExpenseTypeData {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// This is the key type for expense types. ExpenseTypeServiceClass.Get takes one and
    /// ExpenseTypeServiceClass.Add returns one.
    /// </summary>
    [Guid("01F1798C-1738-4744-A7D4-5491064B84B2")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class ExpenseTypeParamsClass : IExpenseTypeParams, ExpenseTypeParams {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// This class follows the same pattern as the discount-group service, using DispIds 1 to 3 and
    /// 10 to 12, and exposes Get, Add and Update for records.
    /// </summary>
    [Guid("022A5FE2-D626-4D0A-88DF-CE15874FDD52")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class ExpenseTypeServiceClass : IExpenseTypeService, ExpenseTypeService {
        
        /// <summary>
        /// etsExpenseTypeData sends 0 and etsExpenseTypeParams sends 1. The caller casts the
        /// returned object.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()]ExpenseTypeServiceDataInterfaces enumMSDI);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ExpenseTypeData Get([In()][MarshalAs(UnmanagedType.Interface)] ExpenseTypeParams pIExpenseTypeParams);
        
        /// <summary>
        /// Add takes the filled ExpenseTypeData and returns the ExpenseTypeParams that Get accepts.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ExpenseTypeParams Add([In()][MarshalAs(UnmanagedType.Interface)] ExpenseTypeData pIExpenseTypeData);
        
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Update([In()][MarshalAs(UnmanagedType.Interface)] ExpenseTypeData pIExpenseTypeData);
    }

    /// <summary>
    /// This is a creatable COM class whose members here are only the XML ones. No service in this
    /// file takes or returns it.
    /// </summary>
    [Guid("F8306AD8-D5B1-4CBE-A36B-ECF55FF2D3FE")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class ExtendedTranslationClass : IExtendedTranslation, ExtendedTranslation {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// This class carries the same five XML members at DispIds 1 to 5 as ExtendedTranslationClass.
    /// </summary>
    [Guid("0CA3C6AF-091A-4C96-9F9D-F9B99F868AB7")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class ExtendedTranslationParamsClass : IExtendedTranslationParams, ExtendedTranslationParams {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        /// <summary>
        /// FromXMLString takes the XML text as a BSTR and is the inverse of ToXMLString on the same
        /// object.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    #pragma warning restore 1591
}
