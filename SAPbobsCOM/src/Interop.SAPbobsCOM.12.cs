/*
 * Declares managed views of COM interfaces from a type library, so .NET code can call unmanaged
 * finance-period, financial-year, fiscal-printer and fixed-asset-end-balance objects. Each
 * interface is dual: calls go early bound through the vtable, or late bound through IDispatch by
 * the DispId on each member. The two service interfaces hand out and take record and key objects.
 * The collection interfaces list key objects or periods and can be walked with foreach. The
 * remaining types share the same XML members under DispIds 1 to 5.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Runtime.Versioning;
    using System.Reflection;
    using System.Collections;
    
    /// <summary>
    /// ComImport with this Guid makes a cast to this type query the object for that interface
    /// identifier. For a dual interface the declaration order below is the vtable order, so
    /// reordering members or changing the Guid breaks early-bound calls. DefaultMember("Item")
    /// pairs with DispId 0 on Item, so late-bound callers that index the object reach Item.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [DefaultMember("Item")]
    [Guid("4CA3F302-7EC4-4514-9F07-CB688C56A2ED")]
    public interface IFinancePeriods : System.Collections.IEnumerable
    {
        
        /// <summary>
        /// DispId -4 is the standard new-enumerator dispatch id. The custom marshaler wraps the
        /// returned IEnumVARIANT as an IEnumerator, which is what lets foreach walk the collection.
        /// The new modifier hides IEnumerable.GetEnumerator so this COM-backed version is called,
        /// and FRestricted keeps it out of type browsers.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(((short)(TypeLibFuncFlags.FRestricted)))]
        [return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// The index is marshaled as a VARIANT, so a boxed int such as 0 or a string reaches the
        /// server with its type intact. The server decides which kinds it accepts; a rejected index
        /// comes back as a failing HRESULT, which the runtime throws as an exception.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FinancePeriod Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        /// <summary>
        /// DispId 1 is unused here, so the ids run -4, 0, 2, 3, 4, 5, and late-bound callers depend
        /// on them staying as declared.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FinancePeriod Add();
        
        /// <summary>
        /// The path crosses as a BSTR and nothing is returned, so any failure can only surface as
        /// an exception.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        /// <summary>
        /// The marshaler copies the returned BSTR into a managed string and frees it, so the caller
        /// has nothing to release.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        /// <summary>
        /// Uses the same BSTR return handling as ToXMLString, for the schema text the server
        /// reports.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
    }
    
    /// <summary>
    /// This is a key type that the financial-year service takes or returns to name one year. It has
    /// no enumerator or Item, and its XML members start at DispId 1 instead of 2.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("83C6551A-5E1D-4651-8272-88BA8B56E728")]
    public interface IFinancialYearParams
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        
        /// <summary>
        /// Takes XML by file path, while FromXMLString below takes the text itself. Both return
        /// nothing, so a failure is only seen as the exception thrown from the HRESULT.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// Laid out like the finance-period collection: enumerator at -4, default Item at 0, then Add
    /// and the XML output members at 2 to 5, here holding financial-year keys.
    /// </summary>
    [ComImport()]
    [DefaultMember("Item")]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("9306DAC4-5FDE-4695-AF50-96349ABA5F74")]
    public interface IFinancialYearsParams : System.Collections.IEnumerable
    {
        
        /// <summary>
        /// IEnumerator.Current is typed object, so each element yielded by foreach needs a cast to
        /// the key type.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(((short)(TypeLibFuncFlags.FRestricted)))]
        [return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// The index is passed as a VARIANT, as in the finance-period collection.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FinancialYearParams Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FinancialYearParams Add();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
    }
    
    /// <summary>
    /// Add hands back a key, which Get and Delete take back, while Update takes the whole record.
    /// The list call returns the key collection. GetDataInterface returns a bare IDispatch that
    /// must be cast to the type matching the enum value passed.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("58A42D29-DF69-4C14-9467-656666D09CD5")]
    public interface IFinancialYearsService
    {
        
        /// <summary>
        /// The data-interface members use DispIds 1 to 3 and the year operations 10 to 14.
        /// Late-bound calls rely on these gaps exactly as declared.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([In()] FinancialYearsServiceDataInterfaces enumMSDI);
        
        /// <summary>
        /// The result is still untyped IDispatch, so the caller must know which type the XML
        /// describes in order to cast it.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// Takes a record and returns its key, which can then be passed to GetFinancialYear or
        /// DeleteFinancialYear.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FinancialYearParams AddFinancialYear([In()] [MarshalAs(UnmanagedType.Interface)] SAPbobsCOM.FinancialYear pIFinancialYear);
        
        /// <summary>
        /// Takes the full record, not a key, so the record itself must carry whatever identifies
        /// the year.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateFinancialYear([In()] [MarshalAs(UnmanagedType.Interface)] SAPbobsCOM.FinancialYear pIFinancialYear);
        
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteFinancialYear([In()] [MarshalAs(UnmanagedType.Interface)] SAPbobsCOM.FinancialYearParams pIFinancialYearParams);
        
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FinancialYear GetFinancialYear([In()] [MarshalAs(UnmanagedType.Interface)] SAPbobsCOM.FinancialYearParams pIFinancialYearParams);
        
        /// <summary>
        /// The returned collection holds keys, not records; each key goes to GetFinancialYear to
        /// load its record.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FinancialYearsParams GetFinancialYearList();
    }
    
    /// <summary>
    /// This record type has the same five XML members and DispIds as the key type, so the two
    /// differ only by Guid.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("C29BB9BD-1EC7-4427-A484-E79EC58F7224")]
    public interface IFinancialYear
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// This service mirrors the financial-year service in shape but not in ids: Get is 10 and Add
    /// is 11 here, whereas the financial-year service uses 10 for Add and 13 for Get. Copying ids
    /// between the two breaks late-bound calls.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("2D9E5ED7-08AC-4BC1-8ECC-2BF9B5844CA0")]
    public interface IFiscalPrinterService
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([In()] FiscalPrinterServiceDataInterfaces enumMSDI);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// Takes a key and returns the matching record, typically a key obtained from
        /// AddFiscalPrinter or the printer list.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FiscalPrinter GetFiscalPrinter([In()] [MarshalAs(UnmanagedType.Interface)] FiscalPrinterParams pIFiscalPrinterParams);
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FiscalPrinterParams AddFiscalPrinter([In()] [MarshalAs(UnmanagedType.Interface)] FiscalPrinter pIFiscalPrinter);
        
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateFiscalPrinter([In()] [MarshalAs(UnmanagedType.Interface)] FiscalPrinter pIFiscalPrinter);
        
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteFiscalPrinter([In()] [MarshalAs(UnmanagedType.Interface)] FiscalPrinterParams pIFiscalPrinterParams);
        
        /// <summary>
        /// Returns the collection of keys; each element must be cast before it is passed back to
        /// Get or Delete.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FiscalPrintersParams GetFiscalPrinterList();
    }
    
    /// <summary>
    /// This fiscal-printer record is exchanged with the service by the Add, Update and Get calls
    /// above.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("82E0C05C-6103-42D8-8CC9-F8F4BF53C97A")]
    public interface IFiscalPrinter
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// This key names one fiscal printer for the Get and Delete calls.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("01E34798-7980-4346-A844-E32237378A76")]
    public interface IFiscalPrinterParams
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    
    /// <summary>
    /// Same collection layout as the others, holding fiscal-printer keys, with Item at the default
    /// DispId 0.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [DefaultMember("Item")]
    [Guid("D6B4885E-9D9D-4B56-8AF4-8616CEDA0E5E")]
    public interface IFiscalPrintersParams : System.Collections.IEnumerable
    {
        
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(((short)(TypeLibFuncFlags.FRestricted)))]
        [return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Item returns a key, not a record, so loading the printer still takes a GetFiscalPrinter
        /// call.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FiscalPrinterParams Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.Interface)]
        FiscalPrinterParams Add();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
    }
    
    /// <summary>
    /// This type is used by none of the services here. It has only the XML members at DispIds 1 to
    /// 5, so any state it holds is reached only through XML.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    [Guid("CB3BA2B0-07DF-4B05-9A18-E40C5E816AC4")]
    public interface IFixedAssetEndBalance
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return : MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        
        /// <summary>
        /// Loads the object from a file path; FromXMLString below takes XML text instead.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
#pragma warning restore 1591
