/*
 * Declares managed wrappers for COM classes and the enums passed to them. Each class is marked
 * ComImport with no class interface, so constructing one with new asks COM to create the object
 * registered under the class's Guid. Every extern method is marked InternalCall with
 * MethodCodeType.Runtime, so it has no C# body: the runtime forwards each call to the COM object
 * by its interface slot. The collection classes add a default Item member and a new-enum member,
 * so they can be indexed by late-bound clients and enumerated with foreach. DimensionsServiceClass
 * returns DimensionsParams and accepts DimensionParams, linking the service to the collection
 * declared before it.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Reflection;
    using System;
    using System.Collections;

    /// <summary>
    /// DefaultMember names Item, which also carries DispId 0, so late-bound COM clients treat Item
    /// as the default member. IEnumerable is satisfied by the extern GetEnumerator below, which
    /// lets managed code use foreach over the collection.
    /// </summary>
    [DefaultMember("Item"), ClassInterface(ClassInterfaceType.None), ComImport, Guid("8C66EF53-C778-466A-AC1C-6BEB8605425D"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DimensionsParamsClass : IDimensionsParams, DimensionsParams, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the COM new-enum member. The custom marshaler wraps the IEnumVARIANT that
        /// the object returns in a managed IEnumerator, and FRestricted marks the member restricted
        /// in the type library.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// The index is marshaled as a VARIANT, so the COM object decides which index kinds it
        /// accepts. For example, passing the int 0 sends a VT_I4 variant, and a rejected index
        /// comes back as a failing HRESULT, which the runtime raises as a COMException.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)]
        public virtual extern DimensionParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        /// <summary>
        /// Takes no arguments and returns an interface pointer, which the runtime wraps in a
        /// runtime callable wrapper typed as DimensionParams.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DimensionParams Add();
        /// <summary>
        /// The file name is marshaled as a BSTR and no managed code touches the file. Any failure
        /// reaches the caller only as an exception converted from the HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// The BSTR that the COM object returns is converted to a managed string and freed by the
        /// marshaler.
        /// </summary>
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }

    /// <summary>
    /// The class has no DefaultMember and no enumerator, because it holds no items itself. Lists
    /// come back from GetDimensionList as a DimensionsParams collection.
    /// </summary>
    [Guid("9E01385A-524C-4A76-87AD-9FF9058E0185"), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class DimensionsServiceClass : IDimensionsService, DimensionsService
    {
        /// <summary>
        /// The enum is passed as its underlying integer; for example, dsDimensionParams is sent as
        /// 2. The result is marshaled as IDispatch and typed only as object, so callers cast it to
        /// the interface they need. That cast queries the COM object and throws
        /// InvalidCastException if the interface is not supported.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] DimensionsServiceDataInterfaces enumMSDI);
        /// <summary>
        /// The file name crosses as a BSTR; the returned IDispatch object needs the same cast as
        /// the result of GetDataInterface.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// The XML text is passed as a BSTR and the result is typed as object, so callers must cast
        /// it before use.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// The Dimension argument is passed as an interface pointer taken from its wrapper. Because
        /// the method returns void, success shows only as the absence of an exception.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UpdateDimension([In, MarshalAs(UnmanagedType.Interface)] Dimension pIDimension);
        /// <summary>
        /// Takes a DimensionParams, for example an item from GetDimensionList or from
        /// DimensionsParamsClass.Add, and returns the Dimension interface. The same Dimension type
        /// is accepted by UpdateDimension.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Dimension GetDimension([In, MarshalAs(UnmanagedType.Interface)] DimensionParams pIDimensionParams);
        /// <summary>
        /// Returns the DimensionsParams collection interface; its Item and Add members yield
        /// DimensionParams objects.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DimensionsParams GetDimensionList();
    }

    /// <summary>
    /// No member has an explicit value, so the values follow declaration order from 0: dsDimension
    /// is 0, dsDimensionsParams is 1 and dsDimensionParams is 2. Inserting or reordering members
    /// changes the integers sent to GetDataInterface.
    /// </summary>
    [Guid("56B3807A-3D11-4E31-884C-2F0AA1CA9030")]
    public enum DimensionsServiceDataInterfaces
    {
        dsDimension,
        dsDimensionsParams,
        dsDimensionParams
    }

    /// <summary>
    /// Implicit values run 0 to 2 in declaration order, so ddtCOR1 is 2. Only position fixes the
    /// number that crosses into COM.
    /// </summary>
    [Guid("C9A2E578-39A1-4F07-8517-A5B74BF45F6F")]
    public enum DirectDebitTypeEnum
    {
        ddtCORE,
        ddtB2B,
        ddtCOR1
    }

    /// <summary>
    /// dgboNone is 0 and dgboItems is 4. The numbers come only from member order, so any new member
    /// must be appended to keep the existing values.
    /// </summary>
    [Guid("8DFA9E2B-66C5-4B0F-A84C-D1CFB1271CC2")]
    public enum DiscountGroupBaseObjectEnum
    {
        dgboNone,
        dgboItemGroups,
        dgboItemProperties,
        dgboManufacturer,
        dgboItems
    }

    /// <summary>
    /// dgdt_Fixed is 0 and dgdt_Variable is 1 by declaration order.
    /// </summary>
    [Guid("C588454C-BD62-4D1B-A56D-1A2FC9B1E239")]
    public enum DiscountGroupDiscountTypeEnum
    {
        dgdt_Fixed,
        dgdt_Variable
    }

    /// <summary>
    /// A single-line wrapper with no collection members. The XML methods pass file names and XML
    /// text as BSTRs in both directions.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), Guid("C398281C-538B-4DC4-A226-B7905AEB4000"), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DiscountGroupLineClass : IDiscountGroupLine, DiscountGroupLine
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// FromXMLFile and FromXMLString take input only and return void. A failure is reported
        /// solely as an exception raised from the returned HRESULT.
        /// </summary>
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// The same collection pattern as DimensionsParamsClass, with an added Remove member under
    /// DispId 6 that takes the same VARIANT index as Item.
    /// </summary>
    [DefaultMember("Item"), ComImport, Guid("42A94963-F8E1-42C1-AD17-6C1AD0433352"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DiscountGroupLineCollectionClass : IDiscountGroupLineCollection, DiscountGroupLineCollection, IEnumerable
    {
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        public virtual extern IEnumerator GetEnumerator();
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DiscountGroupLine Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DiscountGroupLine Add();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// The index is marshaled as a VARIANT exactly as for Item. Nothing is returned, so a bad
        /// index surfaces only as an exception.
        /// </summary>
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }

    /// <summary>
    /// Values run from dgrLowestDiscount as 0 to dgrMultipliedDiscount as 4 in declaration order.
    /// </summary>
    [Guid("45510467-33E3-4C70-90BE-5ADA86943452")]
    public enum DiscountGroupRelationsEnum
    {
        dgrLowestDiscount,
        dgrHighestDiscount,
        dgrAverageDiscount,
        dgrDiscountTotals,
        dgrMultipliedDiscount
    }

    /// <summary>
    /// dgt_AllBPs is 0 and dgt_SpecificBP is 3, both fixed only by member position.
    /// </summary>
    [Guid("DA75E04F-CEBE-443E-A41F-75BBFD58EE32")]
    public enum DiscountGroupTypeEnum
    {
        dgt_AllBPs,
        dgt_CustomerGroup,
        dgt_VendorGroup,
        dgt_SpecificBP
    }

    /// <summary>
    /// Unlike the other classes here, it declares no XML or item members. All three methods return
    /// void, so callers learn of failure only through a COMException.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("63F3E235-30B2-4C42-8A9A-5953779F0C4E"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DiscountGroupsClass : IDiscountGroups, DiscountGroups
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void Add();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        public virtual extern void Delete();
        /// <summary>
        /// LineNum has no marshaling attribute, so it crosses as a 32-bit integer by value.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetCurrentLine(int LineNum);
    }

    /// <summary>
    /// Declares the same five XML members as DiscountGroupLineClass, with the same dispatch ids 1
    /// to 5.
    /// </summary>
    [Guid("4821A00E-CC17-4B2F-99A7-61D49901AC89"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class DiscountLineClass : IDiscountLine, DiscountLine
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// A collection of DiscountLine items with the same layout as DiscountGroupLineCollectionClass:
    /// a new-enum member, a default Item, Add, the XML members and Remove.
    /// </summary>
    [DefaultMember("Item"), Guid("C15B6D2B-EA40-48FC-990E-6CE5EB32B7E4"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class DiscountLinesClass : IDiscountLines, DiscountLines, IEnumerable
    {
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)]
        public virtual extern DiscountLine Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern DiscountLine Add();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string GetXMLSchema();
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }

    /// <summary>
    /// dispBatchQtyByDocRowUoM is 0 and dispBatchQtyByInventoryUoM is 1 by declaration order.
    /// </summary>
    [Guid("9194B5F8-E129-4991-A968-EC83F0C32279")]
    public enum DisplayBatchQtyUoMByEnum
    {
        dispBatchQtyByDocRowUoM,
        dispBatchQtyByInventoryUoM
    }

    /// <summary>
    /// Declares the same XML import and export members, at dispatch ids 1 to 5, as the line
    /// classes.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("07E15DBA-2CB3-40D0-BE23-686EBE7F192D"), ComImport, ClassInterface(ClassInterfaceType.None)]
    public class DistributionRuleClass : IDistributionRule, DistributionRule
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// A single line object whose instances are returned by DistributionRuleLinesClass through Item
    /// and Add.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), ComImport, Guid("01EC1A1A-17D7-4A77-BCD5-2AE1B2FE4385"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DistributionRuleLineClass : IDistributionRuleLine, DistributionRuleLine
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// Unlike the discount collections, it declares no Remove, so this wrapper cannot delete lines
    /// by index.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate), DefaultMember("Item"), Guid("635ED325-EEA5-4340-AA1A-5845D97CFCC1"), ComImport, ClassInterface(ClassInterfaceType.None)]
    public class DistributionRuleLinesClass : IDistributionRuleLines, DistributionRuleLines, IEnumerable
    {
        /// <summary>
        /// The custom marshaler adapts the COM enumerator so that foreach yields each line as an
        /// object. The loop variable is cast to DistributionRuleLine, which queries the COM object
        /// for that interface.
        /// </summary>
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// Returns the DistributionRuleLine interface for the VARIANT index; the COM object decides
        /// which index kinds are valid.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DistributionRuleLine Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DistributionRuleLine Add();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string ToXMLString();
        /// <summary>
        /// The schema comes back as a BSTR that is converted to a managed string.
        /// </summary>
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
}
