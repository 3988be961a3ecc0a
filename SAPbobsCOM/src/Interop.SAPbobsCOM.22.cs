/*
 * Declares the managed side of COM types for tax invoices, tax jurisdictions and tax reports:
 * enums with fixed integer values, and coclass wrappers whose extern, InternalCall methods have no
 * managed body and are dispatched by the runtime to the COM class named by each GuidAttribute, in
 * the slot given by DispIdAttribute. The line collections expose only void SetCurrentLine and Add,
 * while TaxInvoicesClass returns an int from Add, Update and Cancel and a bool from GetByKey. The
 * report collections make Item the default member at DispId 0 and enumerate at DispId -4, where
 * EnumeratorToEnumVariantMarshaler adapts the COM enumerator so foreach works.
 */
namespace SAPbobsCOM {
    // Enum SAPbobsCOM.TaxInvoiceReportServiceDataInterfaces
    [System.Runtime.InteropServices.GuidAttribute("9725C82A-6F3F-4373-9E02-BD4D36CFA72D")]
    public enum TaxInvoiceReportServiceDataInterfaces : System.Int32 {
        /// <summary>
        /// Each member pins an explicit Int32 value because the number, not the name, is what is
        /// passed across COM, so renumbering or reordering here changes what the other side
        /// receives. tirsTaxInvoiceReport is 0, which makes it
        /// default(TaxInvoiceReportServiceDataInterfaces) and the value of any field of this type
        /// that is never assigned.
        /// </summary>
        tirsTaxInvoiceReport = 0,
        /// <summary>
        /// Written as 1 rather than left implicit; an implicit value would also be 1 here, but a
        /// written value stays 1 even if a member is later inserted above it, whereas an implicit
        /// one would shift.
        /// </summary>
        tirsTaxInvoiceReportLineCollection = 1,
        /// <summary>
        /// Enum.ToString on this value gives the name tirsTaxInvoiceReportLine and Enum.Parse of
        /// that name gives back 2, so storing the name instead of the number survives a renumbering
        /// but not a rename.
        /// </summary>
        tirsTaxInvoiceReportLine = 2,
        /// <summary>
        /// Values run contiguously from 0 to 3, so the test value &gt;= 0 &amp;&amp; value &lt;= 3
        /// matches exactly the named members; a cast such as
        /// (TaxInvoiceReportServiceDataInterfaces)4 is still legal C# and yields an unnamed value
        /// for which Enum.IsDefined returns false.
        /// </summary>
        tirsTaxInvoiceReportParams = 3
    }
    
    // CoClass SAPbobsCOM.TaxInvoice_LinesClass
    [System.Runtime.InteropServices.GuidAttribute("411526CA-B3C4-489C-B4FB-6539B5BF09C2")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxInvoice_LinesClass : ITaxInvoice_Lines, TaxInvoice_Lines {
        // Method SAPbobsCOM.TaxInvoice_LinesClass.SetCurrentLine
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetCurrentLine(int LineNum);
        
        // Method SAPbobsCOM.TaxInvoice_LinesClass.Add
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Add();
    }
    
    // CoClass SAPbobsCOM.TaxInvoice_OperationCodesClass
    [System.Runtime.InteropServices.GuidAttribute("A1A07E2A-270F-4C69-8D1A-68D5CEF00CD2")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxInvoice_OperationCodesClass : ITaxInvoice_OperationCodes, TaxInvoice_OperationCodes {
        // Method SAPbobsCOM.TaxInvoice_OperationCodesClass.SetCurrentLine
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetCurrentLine(int LineNum);
        
        // Method SAPbobsCOM.TaxInvoice_OperationCodesClass.Add
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Add();
    }
    
    // CoClass SAPbobsCOM.TaxInvoicesClass
    [System.Runtime.InteropServices.GuidAttribute("2393BA89-A02B-4E4E-8703-0412A8B757C4")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxInvoicesClass : ITaxInvoices, TaxInvoices {
        // Method SAPbobsCOM.TaxInvoicesClass.Add
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Add();
        
        // Method SAPbobsCOM.TaxInvoicesClass.GetByKey
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool GetByKey([System.Runtime.InteropServices.InAttribute()] int DocEntry);
        
        // Method SAPbobsCOM.TaxInvoicesClass.SaveXML
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SaveXML([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FileName);
        
        // Method SAPbobsCOM.TaxInvoicesClass.Update
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Update();
        
        // Method SAPbobsCOM.TaxInvoicesClass.Cancel
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Cancel();
        
        // Method SAPbobsCOM.TaxInvoicesClass.GetAsXML
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetAsXML();
        
        // Method SAPbobsCOM.TaxInvoicesClass.SaveToFile
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SaveToFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
    }
    
    // CoClass SAPbobsCOM.TaxJurisdictionsClass
    [System.Runtime.InteropServices.GuidAttribute("576DD096-1276-42C3-9BCA-25FBCEE2E3CD")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxJurisdictionsClass : ITaxJurisdictions, TaxJurisdictions {
        // Method SAPbobsCOM.TaxJurisdictionsClass.SetCurrentLine
        [System.Runtime.InteropServices.DispIdAttribute(101)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetCurrentLine(int LineNum);
        
        // Method SAPbobsCOM.TaxJurisdictionsClass.Add
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Add();
    }
    
    // Enum SAPbobsCOM.TaxRateDeterminationEnum
    [System.Runtime.InteropServices.GuidAttribute("97AAEEE1-1AB2-4EB7-9C39-283B1DA87E93")]
    public enum TaxRateDeterminationEnum : int {
        /// <summary>
        /// This enum is declared with the int keyword while TaxInvoiceReportServiceDataInterfaces
        /// uses System.Int32; both name the same 32-bit underlying type, so the two are passed the
        /// same way. trd_PostingDate is 0 and is therefore what an unassigned field of this type
        /// holds.
        /// </summary>
        trd_PostingDate = 0,
        /// <summary>
        /// Only 0 and 1 are named, yet (TaxRateDeterminationEnum)2 is a valid cast, so a switch
        /// over this type needs a default branch to handle any value outside the two members.
        /// </summary>
        trd_DocumentDate = 1
    }
    
    // CoClass SAPbobsCOM.TaxReportAccountClass
    [System.Runtime.InteropServices.GuidAttribute("73B70E17-5D4B-4AD8-BF03-DBD596A6C4CC")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportAccountClass : ITaxReportAccount, TaxReportAccount {
        // Method SAPbobsCOM.TaxReportAccountClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportAccountClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportAccountClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        // Method SAPbobsCOM.TaxReportAccountClass.FromXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportAccountClass.FromXMLString
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
    }
    
    // CoClass SAPbobsCOM.TaxReportAccountsClass
    [System.Reflection.DefaultMemberAttribute("Item")]
    [System.Runtime.InteropServices.GuidAttribute("B7BB4C0A-4CE3-494B-B928-AA94004B0866")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportAccountsClass : ITaxReportAccounts, TaxReportAccounts, System.Collections.IEnumerable {
        // Method SAPbobsCOM.TaxReportAccountsClass.GetEnumerator
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        // Method SAPbobsCOM.TaxReportAccountsClass.Item
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern TaxReportAccount Item([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
        
        // Method SAPbobsCOM.TaxReportAccountsClass.Add
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern TaxReportAccount Add();
        
        // Method SAPbobsCOM.TaxReportAccountsClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportAccountsClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportAccountsClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    
    // CoClass SAPbobsCOM.TaxReportBusinessPartnerClass
    [System.Runtime.InteropServices.GuidAttribute("7BFDBDE4-A073-448A-B89B-6300C5B8B8E5")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportBusinessPartnerClass : ITaxReportBusinessPartner, TaxReportBusinessPartner {
        // Method SAPbobsCOM.TaxReportBusinessPartnerClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportBusinessPartnerClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportBusinessPartnerClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        // Method SAPbobsCOM.TaxReportBusinessPartnerClass.FromXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportBusinessPartnerClass.FromXMLString
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
    }
    
    // CoClass SAPbobsCOM.TaxReportBusinessPartnersClass
    [System.Reflection.DefaultMemberAttribute("Item")]
    [System.Runtime.InteropServices.GuidAttribute("48528290-6FDA-4F13-ABDE-8B3DE992ACCA")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportBusinessPartnersClass : ITaxReportBusinessPartners, TaxReportBusinessPartners, System.Collections.IEnumerable {
        // Method SAPbobsCOM.TaxReportBusinessPartnersClass.GetEnumerator
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        // Method SAPbobsCOM.TaxReportBusinessPartnersClass.Item
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern TaxReportBusinessPartner Item([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
        
        // Method SAPbobsCOM.TaxReportBusinessPartnersClass.Add
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern TaxReportBusinessPartner Add();
        
        // Method SAPbobsCOM.TaxReportBusinessPartnersClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportBusinessPartnersClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportBusinessPartnersClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    
    // CoClass SAPbobsCOM.TaxReportDocumentClass
    [System.Runtime.InteropServices.GuidAttribute("E6BBD705-997C-468F-924D-ABE0D1B96E8B")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportDocumentClass : ITaxReportDocument, TaxReportDocument {
        // Method SAPbobsCOM.TaxReportDocumentClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportDocumentClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportDocumentClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        // Method SAPbobsCOM.TaxReportDocumentClass.FromXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportDocumentClass.FromXMLString
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
    }
    
    // CoClass SAPbobsCOM.TaxReportDocumentsClass
    [System.Reflection.DefaultMemberAttribute("Item")]
    [System.Runtime.InteropServices.GuidAttribute("62EC03F0-1AC2-40AA-B3B4-CB7D3964E0BF")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportDocumentsClass : ITaxReportDocuments, TaxReportDocuments, System.Collections.IEnumerable {
        // Method SAPbobsCOM.TaxReportDocumentsClass.GetEnumerator
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        // Method SAPbobsCOM.TaxReportDocumentsClass.Item
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern TaxReportDocument Item([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
        
        // Method SAPbobsCOM.TaxReportDocumentsClass.Add
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern TaxReportDocument Add();
        
        // Method SAPbobsCOM.TaxReportDocumentsClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportDocumentsClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportDocumentsClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    
    // Enum SAPbobsCOM.TaxReportFilterApArDocumentType
    [System.Runtime.InteropServices.GuidAttribute("095A75F3-1789-4EED-B923-7BCC0DEB5570")]
    public enum TaxReportFilterApArDocumentType : int {
        /// <summary>
        /// trfadt_APDocuments holds 0, so default(TaxReportFilterApArDocumentType) and a
        /// zero-filled field both select it without any assignment.
        /// </summary>
        trfadt_APDocuments = 0,
        /// <summary>
        /// With two members, a test written as value == trfadt_ARDocuments sends every other
        /// number, including unnamed values from casts, down the other branch as if it were
        /// trfadt_APDocuments; checking both names keeps such values from being silently treated as
        /// 0.
        /// </summary>
        trfadt_ARDocuments = 1
    }
    
    // CoClass SAPbobsCOM.TaxReportFilterClass
    [System.Runtime.InteropServices.GuidAttribute("120471FC-3B19-4A4B-89DB-8999A7439A3C")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportFilterClass : ITaxReportFilter, TaxReportFilter {
        // Method SAPbobsCOM.TaxReportFilterClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportFilterClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportFilterClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        // Method SAPbobsCOM.TaxReportFilterClass.FromXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportFilterClass.FromXMLString
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
    }
    
    // Enum SAPbobsCOM.TaxReportFilterDeclarationType
    [System.Runtime.InteropServices.GuidAttribute("4141EF6D-4B9A-49D3-9E65-FE00FA800FD4")]
    public enum TaxReportFilterDeclarationType : int {
        /// <summary>
        /// The trfdt_ prefix is also used by TaxReportFilterDocumentType, whose trfdt_ARInvoices is
        /// 0 as well; because C# qualifies members by their enum type,
        /// TaxReportFilterDeclarationType.trfdt_Original and
        /// TaxReportFilterDocumentType.trfdt_ARInvoices remain distinct even though their numbers
        /// are equal.
        /// </summary>
        trfdt_Original = 0,
        /// <summary>
        /// An explicit cast between the two trfdt_ enums is accepted, and
        /// (TaxReportFilterDocumentType)TaxReportFilterDeclarationType.trfdt_Substitute gives
        /// trfdt_ARCreditMemos because both are 1, so converting between them by number maps
        /// members by position, not by meaning.
        /// </summary>
        trfdt_Substitute = 1,
        /// <summary>
        /// trfdt_Complementary at 2 is the highest value here, so 0 to 2 is the whole named range
        /// of TaxReportFilterDeclarationType.
        /// </summary>
        trfdt_Complementary = 2
    }
    
    // Enum SAPbobsCOM.TaxReportFilterDocumentType
    [System.Runtime.InteropServices.GuidAttribute("4BEBC863-EAC2-48CB-8A4D-559F9AFE3C14")]
    public enum TaxReportFilterDocumentType : int {
        /// <summary>
        /// Members run from 0 to 10 with no gaps, so the 11 names map one-to-one onto those
        /// integers and an 11-element array indexed by (int)value can hold one entry per member.
        /// </summary>
        trfdt_ARInvoices = 0,
        /// <summary>
        /// trfdt_ARCreditMemos is 1, the same number as
        /// TaxReportFilterDeclarationType.trfdt_Substitute; the two compare equal only after both
        /// are cast to int.
        /// </summary>
        trfdt_ARCreditMemos = 1,
        trfdt_APInvoices = 2,
        trfdt_APCreditMemos = 3,
        /// <summary>
        /// The numbering does not group members by the words in their names: trfdt_IncomingPayments
        /// at 4 and trfdt_OutgoingPayments at 6 are split by trfdt_JournalEntries at 5. A range
        /// test such as value &lt;= trfdt_APCreditMemos therefore picks out the first four members
        /// (0 to 3), a prefix of the list rather than a category.
        /// </summary>
        trfdt_IncomingPayments = 4,
        trfdt_JournalEntries = 5,
        trfdt_OutgoingPayments = 6,
        trfdt_ChecksforPayment = 7,
        trfdt_InventoryTransfers = 8,
        /// <summary>
        /// trfdt_ARDownPayment (9) and trfdt_APDownPayment (10) come after trfdt_InventoryTransfers
        /// instead of next to the invoice members at 0 to 3, so a new member has to take 11 or
        /// later for every existing number to stay the same.
        /// </summary>
        trfdt_ARDownPayment = 9,
        /// <summary>
        /// trfdt_APDownPayment at 10 is the largest value; Enum.GetValues returns members sorted by
        /// their numbers, so it comes last when the type is enumerated.
        /// </summary>
        trfdt_APDownPayment = 10
    }
    
    // CoClass SAPbobsCOM.TaxReportFilterParamsClass
    [System.Runtime.InteropServices.GuidAttribute("44E44FE4-3855-4EEF-9854-D8FF22F4801E")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class TaxReportFilterParamsClass : ITaxReportFilterParams, TaxReportFilterParams {
        // Method SAPbobsCOM.TaxReportFilterParamsClass.ToXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportFilterParamsClass.ToXMLString
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        // Method SAPbobsCOM.TaxReportFilterParamsClass.GetXMLSchema
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        
        // Method SAPbobsCOM.TaxReportFilterParamsClass.FromXMLFile
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
        
        // Method SAPbobsCOM.TaxReportFilterParamsClass.FromXMLString
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
    }
    
    // Enum SAPbobsCOM.TaxReportFilterPeriod
    [System.Runtime.InteropServices.GuidAttribute("42585589-DC38-413D-A189-EE69CF065CEA")]
    public enum TaxReportFilterPeriod : int {
        /// <summary>
        /// trfP_Quarter is 0 and so is the default for this enum, while trfP_NULL is 3; an
        /// uninitialized field therefore reads as trfP_Quarter, and trfP_NULL has to be assigned
        /// explicitly.
        /// </summary>
        trfP_Quarter = 0,
        trfP_Year = 1,
        /// <summary>
        /// trfP_Month is 2, after trfP_Year at 1, so the numeric order does not follow the length
        /// of the period; a comparison like value &lt; trfP_Year selects only trfP_Quarter.
        /// </summary>
        trfP_Month = 2,
        /// <summary>
        /// trfP_NULL is an ordinary member with value 3, not a C# null: a TaxReportFilterPeriod
        /// field can never be null, and only a TaxReportFilterPeriod? can hold null.
        /// </summary>
        trfP_NULL = 3
    }
    
    // Enum SAPbobsCOM.TaxReportFilterQuarterOrDates
    [System.Runtime.InteropServices.GuidAttribute("E3CBEB85-60B4-43A2-AC96-83093501B330")]
    public enum TaxReportFilterQuarterOrDates : int {
        /// <summary>
        /// trfqd_Interval is 0, the default for this enum, so a zero-filled field selects it;
        /// trfqd_Date, at 1, must be set explicitly.
        /// </summary>
        trfqd_Interval = 0,
        /// <summary>
        /// C# treats a switch expression over this type as non-exhaustive without a discard arm
        /// even when both names are covered, because casts can produce values other than 0 and 1.
        /// </summary>
        trfqd_Date = 1
    }
    
    // Enum SAPbobsCOM.TaxReportFilterReportLayoutType
    [System.Runtime.InteropServices.GuidAttribute("E756FE2A-611A-42E5-838F-B948C772CF67")]
    public enum TaxReportFilterReportLayoutType : int {
        /// <summary>
        /// trfrlt_RegisterBookLayout at 0 is what an unassigned field of this type holds;
        /// trfrlt_DeclarationLayout at 1 has to be assigned explicitly.
        /// </summary>
        trfrlt_RegisterBookLayout = 0,
        /// <summary>
        /// The type carries its own GuidAttribute, which identifies it on the COM side, while the
        /// integers 0 and 1 are what is actually passed for each value.
        /// </summary>
        trfrlt_DeclarationLayout = 1
    }
    
    // Enum SAPbobsCOM.TaxReportFilterType
    [System.Runtime.InteropServices.GuidAttribute("4EBE823A-A9AA-4768-AC3F-545A3E749A17")]
    public enum TaxReportFilterType : int {
        /// <summary>
        /// trft_TaxReport is 0 and so is what default(TaxReportFilterType) yields, while trft_None
        /// sits at 7; an unassigned field therefore reads as trft_TaxReport, not trft_None.
        /// </summary>
        trft_TaxReport = 0,
        trft_WTReport = 1,
        /// <summary>
        /// trft_Report347 and trft_Report349 are bound to 2 and 3; the digits in their names have
        /// no relation to their enum values, so code must go by the member, not by the number in
        /// its name.
        /// </summary>
        trft_Report347 = 2,
        trft_Report349 = 3,
        trft_ReconciliationReport = 4,
        trft_StampTax = 5,
        /// <summary>
        /// trft_SalesReport (6) and trft_AnnualSalesReport (10) share a word but are four apart,
        /// and nothing in the numbering links them, so code that wants both has to name both.
        /// </summary>
        trft_SalesReport = 6,
        /// <summary>
        /// trft_None is 7, in the middle of the list with members 8 to 11 after it, so a test like
        /// value &lt; trft_None matches only members 0 to 6 and leaves out trft_BoxReport through
        /// trft_VATRefundReport.
        /// </summary>
        trft_None = 7,
        /// <summary>
        /// trft_BoxReport follows trft_None with 8; members after 7 keep their numbers only because
        /// each value is written out, so an insertion above them cannot shift them.
        /// </summary>
        trft_BoxReport = 8,
        trft_AppendixOP = 9,
        trft_AnnualSalesReport = 10,
        /// <summary>
        /// trft_VATRefundReport at 11 is the highest value; the 12 members cover 0 to 11 without
        /// gaps, so (int)value can index a 12-element array, and Enum.GetNames lists the names in
        /// this numeric order.
        /// </summary>
        trft_VATRefundReport = 11
    }
}
