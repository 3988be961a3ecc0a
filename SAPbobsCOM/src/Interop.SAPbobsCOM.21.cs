/*
 * Declares runtime-callable wrappers for a family of COM classes, along with two enums. Each class
 * is marked ComImport and carries a fixed Guid, so creating one with new asks COM for that class.
 * Its extern InternalCall methods are routed by the runtime to the COM object rather than running
 * managed code. The single-object classes share five XML members: export to a file or string,
 * fetch a schema, and load from a file or string. The collection classes add enumeration, an
 * indexed Item, Add and Remove, but offer only export and schema. Strings cross the boundary as
 * BSTRs, indexes as VARIANTs, and returned elements as COM interface references.
 */
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{

    /// <summary>
    /// TaxCodeDeterminationTCD_TaxCodeDeterminationTCDClass class provides access to a standalone TaxCodeDeterminationTCD object.
    /// </summary>
    [ComImport()]
    [Guid("E9DA7D6A-594F-4D52-89FA-FC26973C757D")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDClass : ITaxCodeDeterminationTCD, TaxCodeDeterminationTCD
    {
        #region ITaxCodeDeterminationTCD
        /// <summary>
        /// Writes the object's XML to the path in bstrFileName; the write happens inside the COM
        /// object, and a failing HRESULT from it is turned into a managed exception by the runtime.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        /// Returns the XML text produced by the COM object as a managed string converted from the
        /// returned BSTR; nothing is held on the managed side between calls.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        /// <summary>
        /// Fetches the schema text from the COM object on every call, since the wrapper keeps no
        /// cached copy.
        /// </summary>
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        /// <summary>
        /// Late-bound callers dispatch by this DispId number rather than by the method name, so
        /// changing it would send their calls to a different COM member.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        /// Loads state in the same way as FromXMLFile, except that the XML is passed directly in
        /// bstrXML instead of being read from a path.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        #endregion
    }

    /// <summary>
    /// TaxCodeDeterminationTCDDefaultWT_TaxCodeDeterminationTCDDefaultWTClass class provides access to a standalone TaxCodeDeterminationTCDDefaultWT object.
    /// </summary>
    [ComImport()]
    [Guid("D7CE5C13-E33A-48F7-80F1-2568E661356B")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDDefaultWTClass : ITaxCodeDeterminationTCDDefaultWT, TaxCodeDeterminationTCDDefaultWT
    {
        #region ITaxCodeDeterminationTCDDefaultWT
        /// <summary>
        /// Follows the same five-member XML pattern as the class above, with the same DispIds 1 to
        /// 5 in the same order.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        /// <summary>
        /// Loading replaces state inside the COM object; the managed wrapper holds no fields, so
        /// there is nothing to refresh afterwards.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        #endregion
    }

    /// <summary>
    /// The values reach COM as plain integers, so the explicit numbers, not the names, carry the
    /// meaning; renumbering them would change what COM receives.
    /// </summary>
    [Guid("EFBFB0EC-DDBA-47BF-BA67-7FFF02EB4F52")]
    public enum TaxCodeDeterminationTCDDefaultWTTypeEnum
    {
        /// <summary>
        /// As value 0, this is what an unassigned field or
        /// default(TaxCodeDeterminationTCDDefaultWTTypeEnum) holds.
        /// </summary>
        tcddwttDefaultSales = 0,
        tcddwttDefaultPurchase = 1,
        /// <summary>
        /// Value 2 follows the two default-kind values and is the highest defined; a cast from any
        /// other integer still compiles but matches no name here.
        /// </summary>
        tcddwttLine = 2,
    }

    /// <summary>
    /// TaxCodeDeterminationTCDDefaultWTs_TaxCodeDeterminationTCDDefaultWTsClass class provides access to a standalone TaxCodeDeterminationTCDDefaultWTs object.
    /// </summary>
    [ComImport()]
    [Guid("2BF40207-BF29-4E2C-A75A-561E18995A01")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDDefaultWTsClass : ITaxCodeDeterminationTCDDefaultWTs, TaxCodeDeterminationTCDDefaultWTs, IEnumerable
    {
        #region ITaxCodeDeterminationTCDDefaultWTs
        /// <summary>
        /// DispId -4 is the standard COM id for a new enumerator, and FRestricted hides it from
        /// type-library browsers. The custom marshaler wraps the returned IEnumVARIANT as an
        /// IEnumerator, so foreach works over the collection.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IEnumerator GetEnumerator();

        /// <summary>
        /// DispId 0 together with DefaultMember("Item") makes Item the default member. vtIndex is
        /// sent as a VARIANT, so which index types are accepted is decided by the COM collection
        /// and not by this wrapper.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDDefaultWT Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// Returns the element that the COM collection creates as an interface reference; the
        /// wrapper does no bookkeeping of its own.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDDefaultWT Add();

        /// <summary>
        /// Collection classes offer export and schema members like the single objects, but they
        /// declare no FromXMLFile or FromXMLString.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        /// <summary>
        /// The DispIds here run one higher than on the single-object classes, so the same method
        /// name maps to a different number depending on the class.
        /// </summary>
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        /// <summary>
        /// Takes the same kind of VARIANT index as Item; any range or key check happens inside the
        /// COM collection, and a failure comes back as an exception.
        /// </summary>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        #endregion
    }

    /// <summary>
    /// TaxCodeDeterminationTCDKeyField_TaxCodeDeterminationTCDKeyFieldClass class provides access to a standalone TaxCodeDeterminationTCDKeyField object.
    /// </summary>
    [ComImport()]
    [Guid("6B9B2C12-E184-4DB4-A7C9-E68168C79BAA")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDKeyFieldClass : ITaxCodeDeterminationTCDKeyField, TaxCodeDeterminationTCDKeyField
    {
        #region ITaxCodeDeterminationTCDKeyField
        /// <summary>
        /// Uses the same XML member set and DispId layout as the other single-object wrappers,
        /// differing only in the Guid that picks the COM class.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        /// The XML string is marshaled as a BSTR on input only, as the In attribute marks; the call
        /// returns nothing.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        #endregion
    }

    /// <summary>
    /// TaxCodeDeterminationTCDKeyFields_TaxCodeDeterminationTCDKeyFieldsClass class provides access to a standalone TaxCodeDeterminationTCDKeyFields object.
    /// </summary>
    [ComImport()]
    [Guid("FA7A61F1-80CC-42C6-B751-F6180BF0121A")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDKeyFieldsClass : ITaxCodeDeterminationTCDKeyFields, TaxCodeDeterminationTCDKeyFields, IEnumerable
    {
        #region ITaxCodeDeterminationTCDKeyFields
        /// <summary>
        /// Enumeration works the same way as in the default WT collection: the marshaler adapts the
        /// COM enumerator so that managed foreach can walk the elements.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IEnumerator GetEnumerator();

        /// <summary>
        /// Returns a TaxCodeDeterminationTCDKeyField interface; the VARIANT index allows an int or
        /// string to be passed without overloads, leaving validation to COM.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDKeyField Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// Appends through the COM collection; the returned reference is the way to reach the new
        /// element, since this class exposes no element list of its own.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDKeyField Add();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        /// <summary>
        /// Remove uses DispId 6 in every collection class here, so late-bound callers can rely on
        /// the same number across them.
        /// </summary>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        #endregion
    }

    /// <summary>
    /// TaxCodeDeterminationTCDParams_TaxCodeDeterminationTCDParamsClass class provides access to a standalone TaxCodeDeterminationTCDParams object.
    /// </summary>
    [ComImport()]
    [Guid("C3CF4DCE-E545-40A0-AE55-571C86D1B069")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDParamsClass : ITaxCodeDeterminationTCDParams, TaxCodeDeterminationTCDParams
    {
        #region ITaxCodeDeterminationTCDParams
        /// <summary>
        /// Has the same five XML members as the other single-object classes; the two interfaces it
        /// implements determine the slot each extern method binds to.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        /// <summary>
        /// Reads from the file path given; the path string is passed through unchanged as a BSTR,
        /// and any path resolution is done by the COM object.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        #endregion
    }

    /// <summary>
    /// TaxCodeDeterminationTCDPeriod_TaxCodeDeterminationTCDPeriodClass class provides access to a standalone TaxCodeDeterminationTCDPeriod object.
    /// </summary>
    [ComImport()]
    [Guid("9103B837-CE50-4C40-A8DE-6D5FD247C83F")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDPeriodClass : ITaxCodeDeterminationTCDPeriod, TaxCodeDeterminationTCDPeriod
    {
        #region ITaxCodeDeterminationTCDPeriod
        /// <summary>
        /// Period objects follow the same XML pattern; ToXMLFile here takes DispId 1, as it does in
        /// each single-object class.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        #endregion
    }

    /// <summary>
    /// TaxCodeDeterminationTCDPeriods_TaxCodeDeterminationTCDPeriodsClass class provides access to a standalone TaxCodeDeterminationTCDPeriods object.
    /// </summary>
    [ComImport()]
    [Guid("6D4119E9-0823-45BB-9A9B-27083017A60C")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDPeriodsClass : ITaxCodeDeterminationTCDPeriods, TaxCodeDeterminationTCDPeriods, IEnumerable
    {
        #region ITaxCodeDeterminationTCDPeriods
        /// <summary>
        /// Provides COM enumeration for the period collection; because it is restricted, scripting
        /// tools do not list it, yet foreach still reaches it through IEnumerable.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IEnumerator GetEnumerator();

        /// <summary>
        /// DispId 0 makes this the default member for late-bound callers, so collection(index)
        /// syntax in such languages resolves here.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDPeriod Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// Returns a TaxCodeDeterminationTCDPeriod interface for the element the COM side adds.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDPeriod Add();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        /// <summary>
        /// Follows the same index rules as Item, with the COM collection deciding how an unknown
        /// index is reported.
        /// </summary>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        #endregion
    }

    /// <summary>
    /// The values are exchanged with COM as integers; the Guid identifies the enum in the type
    /// library and does not change the numbers.
    /// </summary>
    [Guid("609C7009-A7E6-40E4-AA66-6C87F85B3735")]
    public enum TaxCodeDeterminationTCDTypeEnum
    {
        /// <summary>
        /// As value 0, this is the default when a field of this enum type is never set.
        /// </summary>
        tcdtMaterialItem = 0,
        tcdtServiceItem = 1,
        tcdtServiceDocument = 2,
        /// <summary>
        /// Value 3 is the highest defined; the four values run from 0 to 3 without gaps.
        /// </summary>
        tcdtWithholdingTax = 3,
    }

    /// <summary>
    /// TaxCodeDeterminationTCDValue_TaxCodeDeterminationTCDValueClass class provides access to a standalone TaxCodeDeterminationTCDValue object.
    /// </summary>
    [ComImport()]
    [Guid("0C34D5C7-8DED-4BF5-B2A8-0CDCA82F99EE")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDValueClass : ITaxCodeDeterminationTCDValue, TaxCodeDeterminationTCDValue
    {
        #region ITaxCodeDeterminationTCDValue
        /// <summary>
        /// Value objects use the same five XML members and DispIds as the other single-object
        /// wrappers.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        /// Loads from an XML string held in memory; the shape it expects is described by the text
        /// that GetXMLSchema returns.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        #endregion
    }

    /// <summary>
    /// TaxCodeDeterminationTCDValues_TaxCodeDeterminationTCDValuesClass class provides access to a standalone TaxCodeDeterminationTCDValues object.
    /// </summary>
    [ComImport()]
    [Guid("15A4B57E-0D38-44DB-9522-9FE7C140BEC9")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class TaxCodeDeterminationTCDValuesClass : ITaxCodeDeterminationTCDValues, TaxCodeDeterminationTCDValues, IEnumerable
    {
        #region ITaxCodeDeterminationTCDValues
        /// <summary>
        /// Adapts the COM enumerator for the value collection in the same way as in the other three
        /// collection classes.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual IEnumerator GetEnumerator();

        /// <summary>
        /// Returns a TaxCodeDeterminationTCDValue interface for the given VARIANT index.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDValue Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

        /// <summary>
        /// The added element is created on the COM side and returned as an interface reference.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual TaxCodeDeterminationTCDValue Add();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();

        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();

        /// <summary>
        /// Removes by VARIANT index, with the same DispId 6 as the other collections.
        /// </summary>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        #endregion
    }
}
