/*
 * Exposes SAP Business One COM objects to .NET for branches and for Brazilian beverage and fuel
 * indexers, through ComImport classes whose extern methods the runtime forwards to the COM object
 * named by each class Guid. Each service class works with a single data object and a params
 * object: Add returns a params object, which Get and Delete then take. GetList returns a params
 * collection that can be indexed or enumerated. The data objects and params objects convert to and
 * from XML. The enums choose which empty data object a service's GetDataInterface returns.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The enum members have no explicit values, so each is numbered by its position from zero.
    /// Reordering or inserting members changes the integers sent to the COM side.
    /// </summary>
    [Guid("04A9F55C-4328-4862-8C67-9D2185A9947A")]
    public enum BranchesServiceDataInterfaces
    {
        /// <summary>
        /// Position 0, so passing bsBranch sends 0 to GetDataInterface; bsBranchParams sends 2.
        /// </summary>
        bsBranch,
        bsBranchesParams,
        bsBranchParams
    }

    /// <summary>
    /// Numbered the same way as BranchesServiceDataInterfaces, but passed only to
    /// BrazilBeverageIndexersServiceClass.GetDataInterface.
    /// </summary>
    [Guid("6FDAB11E-665F-4432-A269-6F8C88167581")]
    public enum BrazilBeverageIndexersServiceDataInterfaces
    {
        bbisBrazilBeverageIndexer,
        bbisBrazilBeverageIndexersParams,
        bbisBrazilBeverageIndexerParams
    }

    /// <summary>
    /// Numbered by position from 0 to 2, for BrazilFuelIndexersServiceClass.GetDataInterface.
    /// </summary>
    [Guid("699C177B-65CF-4F05-A872-C68C97CA5D91")]
    public enum BrazilFuelIndexersServiceDataInterfaces
    {
        bfisBrazilFuelIndexer,
        bfisBrazilFuelIndexersParams,
        bfisBrazilFuelIndexerParams
    }

    /// <summary>
    /// By position, bitUnknown is 0, bitNumeric 1, bitString 2 and bitMulti 3. Any member added in
    /// the middle shifts the later numbers.
    /// </summary>
    [Guid("5EC74893-0D9C-4E41-80EA-181A1562C280")]
    public enum BrazilIndexerTypes
    {
        bitUnknown,
        bitNumeric,
        bitString,
        bitMulti
    }

    /// <summary>
    /// With ClassInterfaceType.None, no class interface is generated, so callers reach these
    /// methods only through the implemented interfaces. FCanCreate marks the coclass as creatable,
    /// and a COM failure in any call surfaces as an exception rather than a return value.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("26C5C696-EC20-43DC-BCD9-010F00F40843")]
    public class BranchesServiceClass : IBranchesService, BranchesService
    {
        /// <summary>
        /// Takes the params object that identifies a branch, of the same type that AddBranch
        /// returns, rather than a full Branch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        public virtual extern void DeleteBranch([In, MarshalAs(UnmanagedType.Interface)] BranchParams pIBranchParams);
        /// <summary>
        /// The enum value is marshalled as its integer, and the result comes back as an IDispatch
        /// object typed object. The caller must cast it to the expected branch, branches-params or
        /// branch-params interface before use.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern object GetDataInterface([In] BranchesServiceDataInterfaces enumMSDI);
        /// <summary>
        /// The path travels as a BSTR and is read on the COM side. The result is an untyped
        /// IDispatch object, cast as with GetDataInterface.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// Same as GetDataInterfaceFromXMLFile, but the XML text itself is passed as a BSTR instead
        /// of a file name.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXMLString);
        /// <summary>
        /// Returns a BranchParams for the branch that was added. That object is what GetBranch and
        /// DeleteBranch take later.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        public virtual extern BranchParams AddBranch([In, MarshalAs(UnmanagedType.Interface)] Branch pIBranch);
        /// <summary>
        /// Takes the whole Branch object and returns nothing, so any outcome other than success is
        /// reported only as a COM exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        public virtual extern void UpdateBranch([In, MarshalAs(UnmanagedType.Interface)] Branch pIBranch);
        /// <summary>
        /// Uses the BranchParams from AddBranch or from the GetBranchList collection to fetch the
        /// full Branch.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        public virtual extern Branch GetBranch([In, MarshalAs(UnmanagedType.Interface)] BranchParams pIBranchParams);
        /// <summary>
        /// Takes no arguments and returns a BranchesParams collection whose entries can be passed
        /// to GetBranch or DeleteBranch.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        public virtual extern BranchesParams GetBranchList();
    }

    /// <summary>
    /// A single beverage-indexer params object, of the type that
    /// BrazilBeverageIndexersServiceClass.Add returns and that Get and Delete take. It can be
    /// written to XML and loaded back from XML.
    /// </summary>
    [ComImport, Guid("C7678A96-E53C-402A-B298-8104D810EDE5"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class BrazilBeverageIndexerParamsClass : IBrazilBeverageIndexerParams, BrazilBeverageIndexerParams
    {
        /// <summary>
        /// Returns the schema as a BSTR, which a caller can use to check XML before passing it to
        /// FromXMLString or FromXMLFile.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Fills this existing object from the named file instead of creating a new one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        /// <summary>
        /// DispIds 1 to 5 are fixed by attribute, not by declaration order, so late-bound callers
        /// still work if these members are moved.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern string ToXMLString();
    }

    /// <summary>
    /// The full beverage-indexer data object that the service's Add takes and Get returns. It has
    /// the same five XML members, with the same DispIds, as its params object.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("EEC2D22B-97A3-4AC4-9823-7DBC2A9A1C53")]
    public class BrazilBeverageIndexerClass : IBrazilBeverageIndexer, BrazilBeverageIndexer
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Loads this object from the named file, and the object can then be passed to
        /// BrazilBeverageIndexersServiceClass.Add.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern string ToXMLString();
    }

    /// <summary>
    /// Collection of beverage-indexer params returned by the service's GetList.
    /// DefaultMember("Item") together with DispId(0) on Item makes Item the COM default member, so
    /// late-bound callers can index the object directly.
    /// </summary>
    [DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport, Guid("FD5860AF-4409-4BE0-87A2-51FB438E08BF")]
    public class BrazilBeverageIndexersParamsClass : IBrazilBeverageIndexersParams, BrazilBeverageIndexersParams, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the COM new-enum slot. The custom marshaler wraps the returned IEnumVARIANT
        /// as an IEnumerator so foreach works on this collection. FRestricted hides the member from
        /// scripting clients.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// Takes no arguments and returns a new params entry, which the caller fills in after Add
        /// returns.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern BrazilBeverageIndexerParams Add();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// The index is marshalled as a VARIANT, so the accepted types and range of index values
        /// are decided on the COM side.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        public virtual extern BrazilBeverageIndexerParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);
        /// <summary>
        /// Unlike the single params objects, this collection has no FromXMLFile or FromXMLString,
        /// so it can be written to XML but not loaded from it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern string ToXMLString();
    }

    /// <summary>
    /// Same add, get, delete and list pattern as BranchesServiceClass, but with shorter method
    /// names and with Add at DispId 10.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("83EEB8EC-F354-45A8-A55B-4C2EF2511F9C"), ComImport]
    public class BrazilBeverageIndexersServiceClass : IBrazilBeverageIndexersService, BrazilBeverageIndexersService
    {
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern object GetDataInterface([In] BrazilBeverageIndexersServiceDataInterfaces enumMSDI);
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// Takes the params object that Add returned, not the full BrazilBeverageIndexer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        public virtual extern void Delete([In, MarshalAs(UnmanagedType.Interface)] BrazilBeverageIndexerParams pIBrazilBeverageIndexerParams);
        /// <summary>
        /// Resolves a params object, from Add or from a GetList entry, to the full
        /// BrazilBeverageIndexer.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        public virtual extern BrazilBeverageIndexer Get([In, MarshalAs(UnmanagedType.Interface)] BrazilBeverageIndexerParams pIBrazilBeverageIndexerParams);
        /// <summary>
        /// The returned collection can be enumerated with foreach through its marshalled
        /// enumerator.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        public virtual extern BrazilBeverageIndexersParams GetList();
        /// <summary>
        /// Declared last, but its DispId of 10 puts it first among this service's operations for
        /// late-bound callers.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        public virtual extern BrazilBeverageIndexerParams Add([In, MarshalAs(UnmanagedType.Interface)] BrazilBeverageIndexer pIBrazilBeverageIndexer);
    }

    /// <summary>
    /// The fuel counterpart of BrazilBeverageIndexersParamsClass, with the same DispIds: 0 for
    /// Item, 2 for Add, 3 to 5 for XML, and -4 for enumeration.
    /// </summary>
    [DefaultMember("Item"), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("6D9D8D62-8831-45B0-814A-BF7EB5AA63DD"), ClassInterface(ClassInterfaceType.None)]
    public class BrazilFuelIndexersParamsClass : IBrazilFuelIndexersParams, BrazilFuelIndexersParams, IEnumerable
    {
        /// <summary>
        /// Marshalled exactly as the beverage collection's enumerator, so foreach over a fuel list
        /// goes through IEnumVARIANT.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// Default member at DispId 0, taking a VARIANT index, so late-bound callers can write
        /// collection(index).
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        public virtual extern BrazilFuelIndexerParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern BrazilFuelIndexerParams Add();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern string ToXMLString();
    }

    /// <summary>
    /// Mirrors BrazilBeverageIndexersServiceClass, but for fuel indexers, and is selected by
    /// BrazilFuelIndexersServiceDataInterfaces.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("77166E02-41E6-47C8-9EBE-66348C1C9D9E")]
    public class BrazilFuelIndexersServiceClass : IBrazilFuelIndexersService, BrazilFuelIndexersService
    {
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern object GetDataInterface([In] BrazilFuelIndexersServiceDataInterfaces enumMSDI);
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// Returns the BrazilFuelIndexerParams that identifies the new indexer, for later calls to
        /// Get or Delete.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        public virtual extern BrazilFuelIndexerParams Add([In, MarshalAs(UnmanagedType.Interface)] BrazilFuelIndexer pIBrazilFuelIndexer);
        /// <summary>
        /// Takes the params object, so deleting an indexer requires one from Add or from GetList.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        public virtual extern void Delete([In, MarshalAs(UnmanagedType.Interface)] BrazilFuelIndexerParams pIBrazilFuelIndexerParams);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        public virtual extern BrazilFuelIndexer Get([In, MarshalAs(UnmanagedType.Interface)] BrazilFuelIndexerParams pIBrazilFuelIndexerParams);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        public virtual extern BrazilFuelIndexersParams GetList();
    }

    /// <summary>
    /// A fuel-indexer params object, the key type that this service's Add returns and Get and
    /// Delete take.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("819AD6EF-E5DB-4FBA-8387-17863BEFE018")]
    public class BrazilFuelIndexerParamsClass : IBrazilFuelIndexerParams, BrazilFuelIndexerParams
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern string ToXMLString();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Overwrites this object's contents from the file. Mismatched XML raises a COM exception;
        /// GetXMLSchema gives the expected shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// The full fuel-indexer data object that the service's Add takes and Get returns, with the
    /// same five XML members and DispIds as the params classes.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("3BDD39A5-7A7A-4DD1-963A-5C3500A6B262")]
    public class BrazilFuelIndexerClass : IBrazilFuelIndexer, BrazilFuelIndexer
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
        /// <summary>
        /// ToXMLFile writes to a file path, and ToXMLString returns the same XML as a BSTR, for
        /// round trips through FromXMLString.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern string ToXMLString();
    }
}
