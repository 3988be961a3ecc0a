// The DI API types and members that the plug-in (005_SAPB1Jaltatia) calls: for each, the IX dual interface
// with exactly those members and the X interface the plug-in names (a coclass one for objects the API
// hands out), plus the enums they take. Compiled into the interop (Interop.SAPbobsCOM.csproj) and into the
// DI API stand-in (stubs/SAPbobsCOM), so it holds no ComImport classes: the interop's are in
// SAPbobsCOM.Called.Classes.cs, the stand-in's in stubs/SAPbobsCOM.
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[ComImport]
	[Guid("4803F89D-4392-5886-94B5-4918FF8E6B69")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface ICompany
	{
		[DispId(1)]
		bool Connected { get; }
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetBusinessObject(BoObjectTypes Object);
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CompanyService GetCompanyService();
		[DispId(4)]
		void GetLastError(out int errCode, [MarshalAs(UnmanagedType.BStr)] out string errMsg);
		[DispId(5)]
		void GetNewObjectCode([MarshalAs(UnmanagedType.BStr)] out string Key);
		[DispId(6)]
		string LicenseServer { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(7)]
		string CompanyDB { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(8)]
		string UserName { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(9)]
		string Password { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(10)]
		BoSuppLangs language { get; set; }
		[DispId(11)]
		string Server { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(12)]
		BoDataServerTypes DbServerType { get; set; }
		[DispId(13)]
		string DbUserName { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(14)]
		string DbPassword { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(15)]
		int Connect();
		[DispId(16)]
		void Disconnect();
	}

	[ComImport]
	[Guid("4803F89D-4392-5886-94B5-4918FF8E6B69")]
	[CoClass(typeof(CompanyClass))]
	public interface Company : ICompany
	{
	}

	[ComImport]
	[Guid("951F00E2-7EAC-5A8C-AC66-63F1D76FF1C4")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IDocuments
	{
		[DispId(1)]
		BoDocumentTypes DocType { get; set; }
		[DispId(2)]
		BoYesNoEnum HandWritten { get; set; }
		[DispId(3)]
		string OriginalRefNo { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(4)]
		DateTime OriginalRefDate { get; set; }
		[DispId(5)]
		DateTime DocDate { get; set; }
		[DispId(6)]
		DateTime DocDueDate { get; set; }
		[DispId(7)]
		DateTime TaxDate { get; set; }
		[DispId(8)]
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(9)]
		string NumAtCard { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(10)]
		string Comments { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(11)]
		string CardCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(12)]
		int SalesPersonCode { get; set; }
		[DispId(13)]
		BoObjectTypes DocObjectCode { get; set; }
		[DispId(14)]
		Document_Lines Lines { [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(15)]
		string SeriesString { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(16)]
		int PaymentGroupCode { get; set; }
		[DispId(17)]
		int Add();
		[DispId(18)]
		int Update();
		[DispId(19)]
		bool GetByKey(int DocEntry);
	}

	[ComImport]
	[Guid("951F00E2-7EAC-5A8C-AC66-63F1D76FF1C4")]
	[CoClass(typeof(DocumentsClass))]
	public interface Documents : IDocuments
	{
	}

	[ComImport]
	[Guid("4D572728-1DAC-5483-BA7B-CBD6DB684AED")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IDocument_Lines
	{
		[DispId(1)]
		void Add();
		[DispId(2)]
		int BaseType { get; set; }
		[DispId(3)]
		int BaseEntry { get; set; }
		[DispId(4)]
		int BaseLine { get; set; }
		[DispId(5)]
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(6)]
		string ItemCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(7)]
		double Quantity { get; set; }
		[DispId(8)]
		double PriceAfterVAT { get; set; }
		[DispId(9)]
		string TaxCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(10)]
		BoYesNoEnum TaxLiable { get; set; }
		[DispId(11)]
		BoYesNoEnum WTLiable { get; set; }
		[DispId(12)]
		string WarehouseCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(13)]
		string COGSCostingCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(14)]
		double DiscountPercent { get; set; }
		[DispId(15)]
		double UnitPrice { get; set; }
		[DispId(16)]
		string ProjectCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
	}

	[ComImport]
	[Guid("4D572728-1DAC-5483-BA7B-CBD6DB684AED")]
	public interface Document_Lines : IDocument_Lines
	{
	}

	[ComImport]
	[Guid("014850E4-A37F-59CA-B381-AA9A832EC46E")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IUserFields
	{
		[DispId(1)]
		Fields Fields { [return: MarshalAs(UnmanagedType.Interface)] get; }
	}

	[ComImport]
	[Guid("014850E4-A37F-59CA-B381-AA9A832EC46E")]
	public interface UserFields : IUserFields
	{
	}

	[ComImport]
	[Guid("C0EDF5D9-F5A9-54A4-BB0B-D0374B4824BA")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IFields
	{
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.Interface)]
		Field Item([In, MarshalAs(UnmanagedType.Struct)] object Index);
	}

	[ComImport]
	[Guid("C0EDF5D9-F5A9-54A4-BB0B-D0374B4824BA")]
	public interface Fields : IFields
	{
	}

	[ComImport]
	[Guid("96583413-0D3F-5B05-BF46-59EB7A0F5E3F")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IField
	{
		[DispId(1)]
		object Value { [return: MarshalAs(UnmanagedType.Struct)] get; [param: MarshalAs(UnmanagedType.Struct)] set; }
	}

	[ComImport]
	[Guid("96583413-0D3F-5B05-BF46-59EB7A0F5E3F")]
	public interface Field : IField
	{
	}

	[ComImport]
	[Guid("968A00DA-1C02-5064-BCE6-CDF548CBD917")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IPayments
	{
		[DispId(1)]
		Payments_Invoices Invoices { [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(2)]
		Payments_Checks Checks { [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(3)]
		BoRcptTypes DocType { get; set; }
		[DispId(4)]
		BoYesNoEnum HandWritten { get; set; }
		[DispId(5)]
		DateTime DocDate { get; set; }
		[DispId(6)]
		DateTime DueDate { get; set; }
		[DispId(7)]
		string CardCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(8)]
		int Series { get; set; }
		[DispId(9)]
		string CashAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(10)]
		double CashSum { get; set; }
		[DispId(11)]
		string TransferAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(12)]
		double TransferSum { get; set; }
		[DispId(13)]
		DateTime TransferDate { get; set; }
		[DispId(14)]
		string CheckAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(15)]
		string Remarks { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(16)]
		string JournalRemarks { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(17)]
		string Reference1 { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(18)]
		string CounterReference { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(19)]
		string PayToCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(20)]
		int Add();
	}

	[ComImport]
	[Guid("968A00DA-1C02-5064-BCE6-CDF548CBD917")]
	[CoClass(typeof(PaymentsClass))]
	public interface Payments : IPayments
	{
	}

	[ComImport]
	[Guid("40247A8C-4FDA-5C1A-9A10-5FFCEED9D011")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IPayments_Invoices
	{
		[DispId(1)]
		int DocEntry { get; set; }
		[DispId(2)]
		double SumApplied { get; set; }
		[DispId(3)]
		void Add();
		[DispId(4)]
		void SetCurrentLine(int LineNum);
	}

	[ComImport]
	[Guid("40247A8C-4FDA-5C1A-9A10-5FFCEED9D011")]
	public interface Payments_Invoices : IPayments_Invoices
	{
	}

	[ComImport]
	[Guid("D1116B48-87B9-54FE-A44C-DED61DFCA4B5")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IPayments_Checks
	{
		[DispId(1)]
		void Add();
		[DispId(2)]
		DateTime DueDate { get; set; }
		[DispId(3)]
		int CheckNumber { get; set; }
		[DispId(4)]
		string CountryCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(5)]
		string BankCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(6)]
		BoYesNoEnum Trnsfrable { get; set; }
		[DispId(7)]
		double CheckSum { get; set; }
		[DispId(8)]
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
	}

	[ComImport]
	[Guid("D1116B48-87B9-54FE-A44C-DED61DFCA4B5")]
	public interface Payments_Checks : IPayments_Checks
	{
	}

	[ComImport]
	[Guid("026E1ABD-7B6E-5448-85B3-38B5B3BFC486")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface ICompanyService
	{
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetBusinessService(ServiceTypes serviceCode);
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralService GetGeneralService([In, MarshalAs(UnmanagedType.BStr)] string pServiceCode);
	}

	[ComImport]
	[Guid("026E1ABD-7B6E-5448-85B3-38B5B3BFC486")]
	[CoClass(typeof(CompanyServiceClass))]
	public interface CompanyService : ICompanyService
	{
	}

	[ComImport]
	[Guid("6C419447-E385-5D61-8D8D-655CD02AF1B0")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IDepositsService
	{
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetDataInterface(DepositsServiceDataInterfaces Interface);
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		DepositParams AddDeposit([In, MarshalAs(UnmanagedType.Interface)] Deposit pIDeposit);
	}

	[ComImport]
	[Guid("6C419447-E385-5D61-8D8D-655CD02AF1B0")]
	[CoClass(typeof(DepositsServiceClass))]
	public interface DepositsService : IDepositsService
	{
	}

	[ComImport]
	[Guid("502F074E-15D7-57E0-961E-F4E0492AE494")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IDeposit
	{
		[DispId(1)]
		BoDepositTypeEnum DepositType { get; set; }
		[DispId(2)]
		string DepositCurrency { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(3)]
		string AllocationAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(4)]
		string DepositAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(5)]
		double TotalLC { get; set; }
		[DispId(6)]
		string JournalRemarks { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(7)]
		string BankReference { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(8)]
		string Bank { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(9)]
		string BankAccountNum { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(10)]
		DateTime DepositDate { get; set; }
	}

	[ComImport]
	[Guid("502F074E-15D7-57E0-961E-F4E0492AE494")]
	[CoClass(typeof(DepositClass))]
	public interface Deposit : IDeposit
	{
	}

	[ComImport]
	[Guid("E460A5CE-60EA-5DCA-8260-39E3B4444211")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IDepositParams
	{
		[DispId(1)]
		int AbsEntry { get; set; }
	}

	[ComImport]
	[Guid("E460A5CE-60EA-5DCA-8260-39E3B4444211")]
	[CoClass(typeof(DepositParamsClass))]
	public interface DepositParams : IDepositParams
	{
	}

	[ComImport]
	[Guid("9696E8FE-1ECF-51AD-8FD7-C973FB15C720")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IGeneralService
	{
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetDataInterface(GeneralServiceDataInterfaces Interface);
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralData GetByParams([In, MarshalAs(UnmanagedType.Interface)] GeneralDataParams pIGeneralDataParams);
		[DispId(3)]
		void Close([In, MarshalAs(UnmanagedType.Interface)] GeneralDataParams pIGeneralDataParams);
		[DispId(4)]
		void Update([In, MarshalAs(UnmanagedType.Interface)] GeneralData pIGeneralData);
	}

	[ComImport]
	[Guid("9696E8FE-1ECF-51AD-8FD7-C973FB15C720")]
	[CoClass(typeof(GeneralServiceClass))]
	public interface GeneralService : IGeneralService
	{
	}

	[ComImport]
	[Guid("A8B3DD22-9464-5602-9647-154B7C952942")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IGeneralDataParams
	{
		[DispId(1)]
		void SetProperty([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.Struct)] object Value);
	}

	[ComImport]
	[Guid("A8B3DD22-9464-5602-9647-154B7C952942")]
	[CoClass(typeof(GeneralDataParamsClass))]
	public interface GeneralDataParams : IGeneralDataParams
	{
	}

	[ComImport]
	[Guid("04D0D506-1262-5F80-9C60-0B0D3DE999AC")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IGeneralData
	{
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralDataCollection Child([In, MarshalAs(UnmanagedType.BStr)] string Name);
		[DispId(2)]
		void SetProperty([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.Struct)] object Value);
	}

	[ComImport]
	[Guid("04D0D506-1262-5F80-9C60-0B0D3DE999AC")]
	[CoClass(typeof(GeneralDataClass))]
	public interface GeneralData : IGeneralData
	{
	}

	[ComImport]
	[Guid("984F2651-B760-5F40-819F-E6599A5E1387")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IGeneralDataCollection
	{
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GeneralData Item([In, MarshalAs(UnmanagedType.Struct)] object Index);
	}

	[ComImport]
	[Guid("984F2651-B760-5F40-819F-E6599A5E1387")]
	[CoClass(typeof(GeneralDataCollectionClass))]
	public interface GeneralDataCollection : IGeneralDataCollection
	{
	}

	[ComImport]
	[Guid("2E1EF9E4-9AA4-56C9-8EF6-9B393CA29F5A")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IStockTransfer
	{
		[DispId(1)]
		BoObjectTypes DocObjectCode { get; set; }
		[DispId(2)]
		string CardCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(3)]
		string Comments { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(4)]
		DateTime DocDate { get; set; }
		[DispId(5)]
		string FromWarehouse { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(6)]
		string ToWarehouse { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(7)]
		UserFields UserFields { [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(8)]
		int Series { get; set; }
		[DispId(9)]
		int SalesPersonCode { get; set; }
		[DispId(10)]
		StockTransfer_Lines Lines { [return: MarshalAs(UnmanagedType.Interface)] get; }
		[DispId(11)]
		int Add();
	}

	[ComImport]
	[Guid("2E1EF9E4-9AA4-56C9-8EF6-9B393CA29F5A")]
	[CoClass(typeof(StockTransferClass))]
	public interface StockTransfer : IStockTransfer
	{
	}

	[ComImport]
	[Guid("3B956BD1-5E78-574E-A89F-ED7608A8805F")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IStockTransfer_Lines
	{
		[DispId(1)]
		void Add();
		[DispId(2)]
		string FromWarehouseCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(3)]
		string WarehouseCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(4)]
		string ItemCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(5)]
		double Quantity { get; set; }
		[DispId(6)]
		int BaseEntry { get; set; }
		[DispId(7)]
		int BaseLine { get; set; }
		[DispId(8)]
		InvBaseDocTypeEnum BaseType { get; set; }
	}

	[ComImport]
	[Guid("3B956BD1-5E78-574E-A89F-ED7608A8805F")]
	public interface StockTransfer_Lines : IStockTransfer_Lines
	{
	}

	[ComImport]
	[Guid("B1A853BA-1AF9-5141-B826-F7622D84A00C")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IJournalEntries
	{
		[DispId(1)]
		DateTime TaxDate { get; set; }
		[DispId(2)]
		JournalEntries_Lines Lines { [return: MarshalAs(UnmanagedType.Interface)] get; }
	}

	[ComImport]
	[Guid("B1A853BA-1AF9-5141-B826-F7622D84A00C")]
	[CoClass(typeof(JournalEntriesClass))]
	public interface JournalEntries : IJournalEntries
	{
	}

	[ComImport]
	[Guid("53710FFA-1C21-56EF-809E-1409C4B9ACF2")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IJournalEntries_Lines
	{
		[DispId(1)]
		string AccountCode { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(2)]
		string ContraAccount { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(5)]
		double Credit { get; set; }
		[DispId(6)]
		double Debit { get; set; }
		[DispId(7)]
		DateTime DueDate { get; set; }
		[DispId(8)]
		DateTime ReferenceDate1 { get; set; }
		[DispId(9)]
		string ShortName { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(10)]
		DateTime TaxDate { get; set; }
		[DispId(4)]
		void Add();
		[DispId(3)]
		void SetCurrentLine(int LineNum);
	}

	[ComImport]
	[Guid("53710FFA-1C21-56EF-809E-1409C4B9ACF2")]
	public interface JournalEntries_Lines : IJournalEntries_Lines
	{
	}

	[ComImport]
	[Guid("BAD35B11-8D3F-5377-8CC6-DF557C5ECC54")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBusinessPartners
	{
		[DispId(57)]
		bool GetByKey([In, MarshalAs(UnmanagedType.BStr)] string CardCode);
	}

	[ComImport]
	[Guid("BAD35B11-8D3F-5377-8CC6-DF557C5ECC54")]
	[CoClass(typeof(BusinessPartnersClass))]
	public interface BusinessPartners : IBusinessPartners
	{
	}

	[Guid("48955F26-C778-5115-BDDC-144A25B1C3EB")]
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

	[Guid("0549118F-200C-51B3-ABF5-6F7F0D3745E3")]
	public enum GeneralServiceDataInterfaces
	{
		gsGeneralData = 0,
		gsGeneralDataParams = 1,
	}

	[Guid("E3ECDA42-D4D0-5027-B868-436E5F7202A8")]
	public enum InvBaseDocTypeEnum
	{
		InventoryTransferRequest = 1250000001,
	}

	[Guid("061E0279-F5E2-5FA9-85B0-269F02A0CB5D")]
	public enum BoSuppLangs
	{
		ln_English = 3,
		ln_Spanish = 23,
		ln_Spanish_La = 25,
	}

	[Guid("48E6043A-228F-5318-84AF-83EC27E491A0")]
	public enum BoDataServerTypes
	{
		dst_MSSQL2005 = 4,
		dst_MSSQL2008 = 6,
		dst_MSSQL2012 = 7,
		dst_MSSQL2014 = 8,
	}
}
