/*
 * Declares managed wrappers for COM coclasses that cover inventory cycles and inventory opening
 * balances, along with their lines, batch numbers, serial numbers, CCD numbers and parameter sets.
 * Each class is marked ComImport with a Guid that serves as its CLSID, so constructing it with new
 * creates the COM object. Every method is an extern InternalCall whose call the runtime forwards
 * to that object's interface, and no managed state is kept. Strings cross as BSTRs, and each
 * DispId has to match the type library for late-bound callers. The element classes read and write
 * XML, while the collection classes add Add, a default Item member indexed by a VARIANT, and an
 * enumerator.
 */
namespace SAPbobsCOM {
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None stops the runtime from generating a class interface, so COM clients
    /// reach these members only through IInventoryCycles. This object also loads by key and writes
    /// back through Add, Update and Remove, which the XML-only classes below do not offer.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("A9FD63E5-C131-4554-975C-7D8C5C0A2A0A")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class InventoryCyclesClass : IInventoryCycles, InventoryCycles {
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void SaveToFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
        /// <summary>
        /// The file name goes in both directions (In, Out ref BSTR), so the COM side may write a
        /// different string back into the caller's variable; pass a variable, not a property or
        /// literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        public virtual extern void SaveXML([MarshalAs(UnmanagedType.BStr), In, Out] ref string pbstrFileName);
        
        /// <summary>
        /// The BSTR that comes back is copied into a new managed string by the marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAsXML();
        
        /// <summary>
        /// The DispIds jump from 3 to 6 at this point; the numbers must match the type library, so
        /// do not renumber them to close the gap.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern bool GetByKey([In] int lCode);
        
        /// <summary>
        /// Add, Update and Remove each return an int produced by the COM object; nothing here
        /// interprets it, so callers have to inspect the value themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern int Add();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern int Update();

        /// <summary>
        /// Remove takes no argument, so it acts on whatever state the COM object currently holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public virtual extern int Remove();
    }

    /// <summary>
    /// This element class carries the XML round-trip set that the other element classes here repeat
    /// under the same DispIds 1 to 5: ToXMLFile and ToXMLString export, FromXMLFile and
    /// FromXMLString import, and GetXMLSchema returns schema text.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("1576E689-248B-4919-9945-F92AE3839408")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class InventoryOpeningBalanceBatchNumberClass : IInventoryOpeningBalanceBatchNumber, InventoryOpeningBalanceBatchNumber {
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
        /// <summary>
        /// The XML comes back as a BSTR and is copied into a managed string; it is not written to
        /// any file.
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
        /// The path is an In-only BSTR, so unlike SaveXML above, the COM side cannot alter the
        /// caller's string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
        /// <summary>
        /// This takes the XML text itself rather than a path; FromXMLFile is the path-based
        /// counterpart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
    }

    /// <summary>
    /// DefaultMember("Item") together with DispId(0) on Item makes Item the default member, so
    /// late-bound clients can index the collection directly. GetEnumerator uses DISPID_NEWENUM
    /// (-4), and its custom marshaler wraps the COM enumerator as an IEnumerator so foreach works.
    /// FRestricted hides GetEnumerator from scripting browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    [Guid("9E54C6A9-9D10-427F-A74E-D21EC7A09FA6")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class InventoryOpeningBalanceBatchNumbersClass : IInventoryOpeningBalanceBatchNumbers, InventoryOpeningBalanceBatchNumbers, System.Collections.IEnumerable { 
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// vtIndex is an object marshaled as a VARIANT (UnmanagedType.Struct), so the accepted
        /// index types and range are decided by the COM object, not here. The element comes back as
        /// an interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceBatchNumber Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        /// <summary>
        /// Add takes no arguments and returns an element interface; fill in the element's data
        /// through the returned reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceBatchNumber Add();
        
        /// <summary>
        /// The collection classes declare no FromXMLFile or FromXMLString, so XML import is not
        /// reachable through this class, only export and schema.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        /// <summary>
        /// Its DispIds are 3 to 5 here, not 1 to 3 as on the element classes, because 0 and 2 are
        /// taken by Item and Add.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }

    /// <summary>
    /// This element class has the same XML contract and DispId layout as the batch-number element.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("4B3869C9-4C97-4A86-B134-1B92F617E358")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class InventoryOpeningBalanceCCDNumberClass : IInventoryOpeningBalanceCCDNumber, InventoryOpeningBalanceCCDNumber {
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
        /// <summary>
        /// The export is returned as a managed string copied from a BSTR.
        /// </summary>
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
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

        /// <summary>
        /// The XML text is passed in as an In-only BSTR; use FromXMLFile to load from a path
        /// instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
    }

    /// <summary>
    /// This collection has the same shape as the batch-number collection: a default Item, an Add,
    /// an enumerator and XML export, with elements typed as InventoryOpeningBalanceCCDNumber.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    [Guid("3B962EC6-1AFB-4986-A4B2-F33145EFC177")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class InventoryOpeningBalanceCCDNumbersClass : IInventoryOpeningBalanceCCDNumbers, InventoryOpeningBalanceCCDNumbers, System.Collections.IEnumerable { 
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// The index is passed as a VARIANT, so int or string keys are both marshaled without
        /// conversion here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceCCDNumber Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        /// <summary>
        /// The element this returns is typed InventoryOpeningBalanceCCDNumber, matching what Item
        /// hands back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceCCDNumber Add();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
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
    /// This document-level object has the same five XML methods as its parts; it exposes no key
    /// lookup or Add/Update/Remove like InventoryCyclesClass.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("530CF7CC-D522-4430-BB60-1685125E1A49")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class InventoryOpeningBalanceClass : IInventoryOpeningBalance, InventoryOpeningBalance {
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();

        /// <summary>
        /// The file path is handed to the COM object as a BSTR, and any failure surfaces as an
        /// exception from the COM call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
    }

    /// <summary>
    /// This is the line element class; its attributes are in a different order than the earlier
    /// classes, which does not change the interop behavior.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("44A118F3-B462-4F92-BF06-442290D6A883")]
    [ComImport]
    public class InventoryOpeningBalanceLineClass : IInventoryOpeningBalanceLine, InventoryOpeningBalanceLine {
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();

        /// <summary>
        /// It loads state from the file named by the BSTR path.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);

    }

    /// <summary>
    /// The lines collection follows the same default-Item, Add, enumerator and XML-export pattern
    /// as the other collections, with elements typed InventoryOpeningBalanceLine.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    [Guid("C5D685DC-D830-41E1-B0CE-8774AB2EF786")]
    [ComImport]
    public class InventoryOpeningBalanceLinesClass : IInventoryOpeningBalanceLines, InventoryOpeningBalanceLines, System.Collections.IEnumerable { 
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// The line is selected by a VARIANT index; which values are valid is decided on the COM
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceLine Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        /// <summary>
        /// Add returns the line as an interface reference that the caller then fills in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceLine Add();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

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
    /// This parameter element has the same XML round-trip set as the other element classes.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("3D7A76C8-8974-4E0B-80DC-336A3E976E2A")]
    [ComImport]
    public class InventoryOpeningBalanceParamsClass : IInventoryOpeningBalanceParams, InventoryOpeningBalanceParams {
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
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
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

        /// <summary>
        /// The parameters are read from an XML string rather than from a file.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
    }

    /// <summary>
    /// This collection holds InventoryOpeningBalanceParams elements and follows the same collection
    /// pattern as the others.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    [Guid("47F641EA-D0F1-4537-BD21-E1C353655C13")]
    [ComImport]
    public class InventoryOpeningBalanceParamsCollectionClass : IInventoryOpeningBalanceParamsCollection, InventoryOpeningBalanceParamsCollection, System.Collections.IEnumerable { 
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// Item is the default member, reached through DispId 0 with a VARIANT index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        /// <summary>
        /// Add yields a parameters element typed InventoryOpeningBalanceParams.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern InventoryOpeningBalanceParams Add();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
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
    /// These values cross COM as integers, so the numbers, not the names, have to match the COM
    /// side; renumbering them would change what stored or passed values mean.
    /// </summary>
    [Guid("536AAC4B-8DEF-464B-A308-D2294847CB17")]
    public enum InventoryOpeningBalancePriceSourceEnum {

        // Fields:

        iobpsByPriceList = 0,

        /// <summary>
        /// The value 1 is iobpsLastEvaluatedPrice.
        /// </summary>
        iobpsLastEvaluatedPrice = 1,

        /// <summary>
        /// The value 2 is iobpsItemCost, the last value declared.
        /// </summary>
        iobpsItemCost = 2,
    }

    /// <summary>
    /// This serial-number element has the same XML contract and DispIds 1 to 5 as the batch-number
    /// and CCD-number elements.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("93A33735-30D0-4994-9D94-E1FB2818D797")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class InventoryOpeningBalanceSerialNumberClass : IInventoryOpeningBalanceSerialNumber, InventoryOpeningBalanceSerialNumber {
        
        // Methods:

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();

        /// <summary>
        /// It loads from a file path passed as an In-only BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

        /// <summary>
        /// It loads from XML text passed as an In-only BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
    }

}
