// The DI API types and members that the plug-in (SAPB1Jaltatia) calls: for each, the IX interface with
// exactly those members and the X interface the plug-in names, plus the enums they take. Company, which the
// plug-in creates with New, is the one ComImport interface: its CoClass is CompanyClass. Compiled into the
// interop (Interop.SAPbobsCOM.csproj) and into the DI API stand-in (stubs/SAPbobsCOM), so it holds no
// classes: the interop's CompanyClass is in SAPbobsCOM.Called.Classes.cs, the stand-in's in stubs/SAPbobsCOM.
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	/// <summary>
	/// ICompany holds every member; Company adds none of its own and only gives them a COM
	/// identity, so code typed as either reaches the same calls.
	/// </summary>
	public interface ICompany
	{
		bool Connected { get; }
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetBusinessObject(BoObjectTypes Object);
		[return: MarshalAs(UnmanagedType.Interface)]
		CompanyService GetCompanyService();
		/// <summary>
		/// The calls in these interfaces return at most an int or a bool, so a code and a message
		/// beyond that are read through this pair of out values.
		/// </summary>
		void GetLastError(out int errCode, [MarshalAs(UnmanagedType.BStr)] out string errMsg);
		/// <summary>
		/// The key comes back as a string through an out parameter, although Documents.GetByKey
		/// takes an int DocEntry, so a caller that needs the int has to parse it.
		/// </summary>
		void GetNewObjectCode([MarshalAs(UnmanagedType.BStr)] out string Key);
		string LicenseServer { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string CompanyDB { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string UserName { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string Password { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		/// <summary>
		/// The enum goes over as its underlying int; BoSuppLangs names only three values, yet any
		/// other int can still be cast to it and passed.
		/// </summary>
		BoSuppLangs language { get; set; }
		string Server { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		BoDataServerTypes DbServerType { get; set; }
		string DbUserName { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string DbPassword { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		int Connect();
		void Disconnect();
	}

	/// <summary>
	/// Only this interface carries ComImport, a Guid and CoClass, which is what lets new Company()
	/// compile and create CompanyClass; every other interface here has none of these, so it cannot
	/// be created with new and is obtained from calls such as GetBusinessObject or
	/// GetCompanyService.
	/// </summary>
	[ComImport]
	[Guid("4803F89D-4392-5886-94B5-4918FF8E6B69")]
	[CoClass(typeof(CompanyClass))]
	public interface Company : ICompany
	{
	}

	public interface IDocuments
	{
		BoDocumentTypes DocType { get; set; }
		BoYesNoEnum HandWritten { get; set; }
		string OriginalRefNo { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		DateTime OriginalRefDate { get; set; }
		DateTime DocDate { get; set; }
		DateTime DocDueDate { get; set; }
		DateTime TaxDate { get; set; }
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
		string NumAtCard { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string Comments { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string CardCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		int SalesPersonCode { get; set; }
		/// <summary>
		/// DocObjectCode takes a BoObjectTypes value, which crosses as its int, so the same
		/// Documents interface serves each of that enum's document codes.
		/// </summary>
		BoObjectTypes DocObjectCode { get; set; }
		/// <summary>
		/// Lines and UserFields have getters only: the caller works on the returned objects in
		/// place and can never assign new ones.
		/// </summary>
		Document_Lines Lines { [return: MarshalAs(UnmanagedType.Interface)] get; }
		string SeriesString { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		int PaymentGroupCode { get; set; }
		int Add();
		int Update();
		bool GetByKey(int DocEntry);
	}

	/// <summary>
	/// Each of these named interfaces adds no members and inherits all of them from its matching
	/// I-prefixed interface, so a member is added or changed only there.
	/// </summary>
	public interface Documents : IDocuments
	{
	}

	public interface IDocument_Lines
	{
		/// <summary>
		/// Add takes no values and returns nothing, so a line's data is set through the properties
		/// of this same Lines object and never passed in.
		/// </summary>
		void Add();
		/// <summary>
		/// BaseType here is a plain int, while StockTransfer lines type it as InvBaseDocTypeEnum,
		/// so a value from that enum has to be cast to int before it can be assigned here.
		/// </summary>
		int BaseType { get; set; }
		int BaseEntry { get; set; }
		int BaseLine { get; set; }
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
		string ItemCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		double Quantity { get; set; }
		double PriceAfterVAT { get; set; }
		string TaxCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		BoYesNoEnum TaxLiable { get; set; }
		BoYesNoEnum WTLiable { get; set; }
		string WarehouseCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string COGSCostingCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		double DiscountPercent { get; set; }
		double UnitPrice { get; set; }
		string ProjectCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
	}

	public interface Document_Lines : IDocument_Lines
	{
	}

	public interface IUserFields
	{
		Fields Fields { [return: MarshalAs(UnmanagedType.Interface)] get; }
	}

	public interface UserFields : IUserFields
	{
	}

	/// <summary>
	/// Index is marshalled as a VARIANT, so a string and an int both cross in the same parameter;
	/// which kinds the server accepts is not fixed by this signature.
	/// </summary>
	public interface IFields
	{
		[return: MarshalAs(UnmanagedType.Interface)]
		Field Item([In, MarshalAs(UnmanagedType.Struct)] object Index);
	}

	public interface Fields : IFields
	{
	}

	public interface IField
	{
		/// <summary>
		/// Value is marshalled as a VARIANT both ways, so a reader has to cast or convert what it
		/// gets, and a setter passes the boxed type as it is.
		/// </summary>
		object Value { [return: MarshalAs(UnmanagedType.Struct)] get; [param: MarshalAs(UnmanagedType.Struct)] set; }
	}

	public interface Field : IField
	{
	}

	/// <summary>
	/// Invoices and Checks are get-only child collections, like Lines on documents; Add on the
	/// payment itself returns an int, while Add on each child returns nothing.
	/// </summary>
	public interface IPayments
	{
		Payments_Invoices Invoices { [return: MarshalAs(UnmanagedType.Interface)] get; }
		Payments_Checks Checks { [return: MarshalAs(UnmanagedType.Interface)] get; }
		BoRcptTypes DocType { get; set; }
		BoYesNoEnum HandWritten { get; set; }
		DateTime DocDate { get; set; }
		DateTime DueDate { get; set; }
		string CardCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		/// <summary>
		/// Series is an int here and on StockTransfer, while documents take their series as the
		/// string SeriesString.
		/// </summary>
		int Series { get; set; }
		string CashAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		double CashSum { get; set; }
		string TransferAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		double TransferSum { get; set; }
		DateTime TransferDate { get; set; }
		string CheckAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string Remarks { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string JournalRemarks { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string Reference1 { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string CounterReference { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string PayToCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		int Add();
	}

	public interface Payments : IPayments
	{
	}

	/// <summary>
	/// The DocEntry and SumApplied setters take no line index, so they act on whichever line is
	/// current; SetCurrentLine selects an existing line by number and Add adds one.
	/// </summary>
	public interface IPayments_Invoices
	{
		int DocEntry { get; set; }
		double SumApplied { get; set; }
		void Add();
		void SetCurrentLine(int LineNum);
	}

	public interface Payments_Invoices : IPayments_Invoices
	{
	}

	public interface IPayments_Checks
	{
		void Add();
		DateTime DueDate { get; set; }
		int CheckNumber { get; set; }
		string CountryCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string BankCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		BoYesNoEnum Trnsfrable { get; set; }
		double CheckSum { get; set; }
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
	}

	public interface Payments_Checks : IPayments_Checks
	{
	}

	/// <summary>
	/// GetBusinessService takes a ServiceTypes code and returns an untyped IDispatch object, to be
	/// cast to the matching service interface such as DepositsService; GetGeneralService instead
	/// takes its code as a BSTR and returns GeneralService already typed.
	/// </summary>
	public interface ICompanyService
	{
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetBusinessService(ServiceTypes serviceCode);
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralService GetGeneralService([In, MarshalAs(UnmanagedType.BStr)] string pServiceCode);
	}

	public interface CompanyService : ICompanyService
	{
	}

	/// <summary>
	/// GetDataInterface returns an untyped object chosen by a DepositsServiceDataInterfaces value;
	/// AddDeposit takes a Deposit and returns DepositParams, whose only member shown is the int
	/// AbsEntry.
	/// </summary>
	public interface IDepositsService
	{
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetDataInterface(DepositsServiceDataInterfaces Interface);
		[return: MarshalAs(UnmanagedType.Interface)]
		DepositParams AddDeposit([In, MarshalAs(UnmanagedType.Interface)] Deposit pIDeposit);
	}

	public interface DepositsService : IDepositsService
	{
	}

	public interface IDeposit
	{
		BoDepositTypeEnum DepositType { get; set; }
		string DepositCurrency { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string AllocationAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string DepositAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		double TotalLC { get; set; }
		string JournalRemarks { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string BankReference { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string Bank { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string BankAccountNum { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		DateTime DepositDate { get; set; }
	}

	public interface Deposit : IDeposit
	{
	}

	public interface IDepositParams
	{
		int AbsEntry { get; set; }
	}

	public interface DepositParams : IDepositParams
	{
	}

	/// <summary>
	/// Data objects come from GetDataInterface untyped, chosen by GeneralServiceDataInterfaces;
	/// GetByParams and Close take a GeneralDataParams and Update takes a GeneralData, so those
	/// objects are built before these calls are made.
	/// </summary>
	public interface IGeneralService
	{
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetDataInterface(GeneralServiceDataInterfaces Interface);
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralData GetByParams([In, MarshalAs(UnmanagedType.Interface)] GeneralDataParams pIGeneralDataParams);
		void Close([In, MarshalAs(UnmanagedType.Interface)] GeneralDataParams pIGeneralDataParams);
		void Update([In, MarshalAs(UnmanagedType.Interface)] GeneralData pIGeneralData);
	}

	public interface GeneralService : IGeneralService
	{
	}

	public interface IGeneralDataParams
	{
		/// <summary>
		/// The name crosses as a BSTR and the value as a VARIANT, so any property is set by name
		/// with no compile-time check of the name or of the value's type.
		/// </summary>
		void SetProperty([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.Struct)] object Value);
	}

	public interface GeneralDataParams : IGeneralDataParams
	{
	}

	public interface IGeneralData
	{
		/// <summary>
		/// Child looks up a collection by a BSTR name, and that collection's Item takes a VARIANT
		/// index in the same way as Fields.Item.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralDataCollection Child([In, MarshalAs(UnmanagedType.BStr)] string Name);
		void SetProperty([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.Struct)] object Value);
	}

	public interface GeneralData : IGeneralData
	{
	}

	public interface IGeneralDataCollection
	{
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralData Item([In, MarshalAs(UnmanagedType.Struct)] object Index);
	}

	public interface GeneralDataCollection : IGeneralDataCollection
	{
	}

	public interface IStockTransfer
	{
		BoObjectTypes DocObjectCode { get; set; }
		string CardCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string Comments { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		DateTime DocDate { get; set; }
		string FromWarehouse { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string ToWarehouse { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
		int Series { get; set; }
		int SalesPersonCode { get; set; }
		StockTransfer_Lines Lines { [return: MarshalAs(UnmanagedType.Interface)] get; }
		int Add();
	}

	public interface StockTransfer : IStockTransfer
	{
	}

	public interface IStockTransfer_Lines
	{
		void Add();
		string FromWarehouseCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string WarehouseCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string ItemCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		double Quantity { get; set; }
		int BaseEntry { get; set; }
		int BaseLine { get; set; }
		/// <summary>
		/// BaseType is typed InvBaseDocTypeEnum, whose single member has the same number,
		/// 1250000001, as BoObjectTypes.oInventoryTransferRequest; the two are separate enum types,
		/// so one converts to the other only through an int cast.
		/// </summary>
		InvBaseDocTypeEnum BaseType { get; set; }
	}

	public interface StockTransfer_Lines : IStockTransfer_Lines
	{
	}

	public interface IJournalEntries
	{
		DateTime TaxDate { get; set; }
		JournalEntries_Lines Lines { [return: MarshalAs(UnmanagedType.Interface)] get; }
	}

	public interface JournalEntries : IJournalEntries
	{
	}

	/// <summary>
	/// These lines have the same SetCurrentLine and Add pair as payment invoices, so Debit, Credit
	/// and the account fields set here apply to the current line.
	/// </summary>
	public interface IJournalEntries_Lines
	{
		string AccountCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		string ContraAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		double Credit { get; set; }
		double Debit { get; set; }
		DateTime DueDate { get; set; }
		DateTime ReferenceDate1 { get; set; }
		string ShortName { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		DateTime TaxDate { get; set; }
		void Add();
		void SetCurrentLine(int LineNum);
	}

	public interface JournalEntries_Lines : IJournalEntries_Lines
	{
	}

	/// <summary>
	/// GetByKey here takes a BSTR card code, while documents take an int entry; both report the
	/// lookup only as a bool.
	/// </summary>
	public interface IBusinessPartners
	{
		bool GetByKey([In, MarshalAs(UnmanagedType.BStr)] string CardCode);
	}

	public interface BusinessPartners : IBusinessPartners
	{
	}

	/// <summary>
	/// The members are in no numeric order and their values go to the DI API as ints, so each
	/// number must stay as it is; they range from 2 up to 1250000001, which still fits in int.
	/// </summary>
	public enum BoObjectTypes
	{
		oBusinessPartners = 2,
		oJournalEntries = 30,
		oInvoices = 13,
		oCreditNotes = 14,
		oOrders = 17,
		oIncomingPayments = 24,
		oDrafts = 112,
		oStockTransfer = 67,
		oInventoryTransferRequest = 1250000001,
		oStockTransferDraft = 1179,
	}

	/// <summary>
	/// These two values select which untyped object GeneralService.GetDataInterface returns, to be
	/// cast to GeneralData or GeneralDataParams to match.
	/// </summary>
	public enum GeneralServiceDataInterfaces
	{
		gsGeneralData = 0,
		gsGeneralDataParams = 1,
	}

	public enum InvBaseDocTypeEnum
	{
		InventoryTransferRequest = 1250000001,
	}

	/// <summary>
	/// Only three languages are named, and ln_Spanish and ln_Spanish_La are 23 and 25, so a
	/// member's number cannot be worked out from its place in the list.
	/// </summary>
	public enum BoSuppLangs
	{
		ln_English = 3,
		ln_Spanish = 23,
		ln_Spanish_La = 25,
	}

	/// <summary>
	/// The numbers run 4, 6, 7 and 8, skipping 5, so they too cannot be computed from a member's
	/// position.
	/// </summary>
	public enum BoDataServerTypes
	{
		dst_MSSQL2005 = 4,
		dst_MSSQL2008 = 6,
		dst_MSSQL2012 = 7,
		dst_MSSQL2014 = 8,
	}
}
