// A stand-in for the ERP's DI API, for runs and tests here: documents, incoming payments and stock transfers.
// Add refuses what the ERP refuses at once, else takes the next key of the object type and keeps
// a copy in StandIn.Objects; an invoice becomes an open OINV row and a payment's SumApplied raises PaidToDate.
using System;
using System.Configuration;
using System.Linq;

namespace SAPbobsCOM
{
	public class DocumentsClass : Record, IDocuments, Documents
	{
		readonly CompanyClass company;
		readonly BoObjectTypes type;
		int key;

		public DocumentsClass(CompanyClass company, BoObjectTypes type)
		{
			this.company = company;
			this.type = type;
			DocObjectCode = type;
		}

		public BoDocumentTypes DocType { get => G<BoDocumentTypes>(); set => S(value); }
		public BoYesNoEnum HandWritten { get => G<BoYesNoEnum>(); set => S(value); }
		public string OriginalRefNo { get => G<string>(); set => S(value); }
		public DateTime OriginalRefDate { get => G<DateTime>(); set => S(value); }
		public DateTime DocDate { get => G<DateTime>(); set => S(value); }
		public DateTime DocDueDate { get => G<DateTime>(); set => S(value); }
		public DateTime TaxDate { get => G<DateTime>(); set => S(value); }
		public string NumAtCard { get => G<string>(); set => S(value); }
		public string Comments { get => G<string>(); set => S(value); }
		public string CardCode { get => G<string>(); set => S(value); }
		public int SalesPersonCode { get => G<int>(); set => S(value); }
		public BoObjectTypes DocObjectCode { get => G<BoObjectTypes>(); set => S(value); }
		public Document_Lines Lines => G<Document_Lines>() ?? Make<Document_Lines>(new Document_LinesClass { Company = company });
		public string SeriesString { get => G<string>(); set => S(value); }
		public int PaymentGroupCode { get => G<int>(); set => S(value); }

		/// <summary>The gross total: each line's quantity at its price after VAT (else its discounted unit price).</summary>
		public double Total => ((Record)Lines).Rows.Sum(r => Num(r, "Quantity") *
			(r.ContainsKey("PriceAfterVAT") ? Num(r, "PriceAfterVAT") : Num(r, "UnitPrice") * (1 - Num(r, "DiscountPercent") / 100)));

		static double Num(System.Collections.Generic.Dictionary<string, object> r, string n) => r.TryGetValue(n, out var v) ? (double)v : 0;

		/// <summary>
		/// Only an invoice reaches the database in this stub, and it posts no journal entry or
		/// stock change; orders, credit notes and drafts stay in StandIn.Objects, while the DI API
		/// writes each document to its own tables.
		/// </summary>
		public int Add()
		{
			if (string.IsNullOrEmpty(CardCode)) return company.Fail(-10, "No business partner (CardCode) given");
			if (!((Record)Lines).Filled("ItemCode", "BaseEntry")) return company.Fail(-5002, "The document has no lines");
			if (type == BoObjectTypes.oInvoices)
			{
				key = StandIn.NextKey(type.ToString(), Convert.ToInt32(StandIn.Scalar(company.Db, "SELECT IFNULL(MAX(DocEntry), 0) FROM OINV")));
				// DocNum is the highest in OINV plus one, whatever SeriesString says, unlike the
				// DI API, which numbers from the document series.
				StandIn.Scalar(company.Db, "INSERT INTO OINV (DocEntry, DocNum, CardCode, DocStatus, PaidToDate, DocTotal, U_DoctoSerieAdmin, U_DoctoNoAdmin) " +
					"SELECT @p0, IFNULL(MAX(DocNum), 0) + 1, @p1, 'O', 0, @p2, @p3, @p4 FROM OINV", key, CardCode, Total,
					UserFields.Fields.Item("U_DoctoSerieAdmin").Value, UserFields.Fields.Item("U_DoctoNoAdmin").Value);
			}
			else key = StandIn.NextKey(type.ToString());
			return company.Added(type.ToString(), key, Copy());
		}

		/// <summary>Loads a document added here; an invoice only in OINV loads with its CardCode.</summary>
		public bool GetByKey(int DocEntry)
		{
			if (StandIn.Find(type.ToString(), DocEntry) is DocumentsClass d) Rows = d.Copy().Rows;
			else if (type == BoObjectTypes.oInvoices && StandIn.Scalar(company.Db, "SELECT CardCode FROM OINV WHERE DocEntry = @p0", DocEntry) is string c)
				Rows = new DocumentsClass(company, type) { CardCode = c }.Rows;
			else return false;
			key = DocEntry;
			return true;
		}

		/// <summary>
		/// Update changes only the kept copy here and writes nothing to OINV, unlike the DI API,
		/// which saves the document.
		/// </summary>
		public int Update()
		{
			if (key == 0) return company.Fail(-1, "No document loaded");
			StandIn.Keep(type.ToString(), key, Copy());
			return company.Fail(0, "");
		}
	}

	public class Document_LinesClass : Lines, IDocument_Lines, Document_Lines
	{
		internal CompanyClass Company;
		public int BaseType { get => G<int>(); set => S(value); }
		public int BaseEntry { get => G<int>(); set => S(value); }
		public int BaseLine { get => G<int>(); set => S(value); }
		public string ItemCode { get => G<string>(); set => S(value); }
		public double Quantity { get => G<double>(); set => S(value); }
		public double PriceAfterVAT { get => G<double>(); set => S(value); }
		public string TaxCode { get => G<string>(); set => S(value); }
		public BoYesNoEnum TaxLiable { get => G<BoYesNoEnum>(); set => S(value); }
		public BoYesNoEnum WTLiable { get => G<BoYesNoEnum>(); set => S(value); }
		public string WarehouseCode { get => G<string>(); set => S(value); }
		public string COGSCostingCode { get => G<string>(); set => S(value); }
		public double DiscountPercent { get => G<double>(); set => S(value); }
		/// <summary>Until set, the price after VAT without the rate (OSTC) of the line's tax code, else of erpTaxCode's.</summary>
		public double UnitPrice
		{
			get => Rows[Line].ContainsKey("UnitPrice") ? G<double>() : PriceAfterVAT / (1 + Convert.ToDouble(StandIn.Scalar(Company.Db,
				"SELECT Rate FROM OSTC WHERE Code = @p0", TaxCode ?? ConfigurationManager.AppSettings["erpTaxCode"])) / 100);
			set => S(value);
		}
		public string ProjectCode { get => G<string>(); set => S(value); }
	}

	public class PaymentsClass : Record, IPayments, Payments
	{
		readonly CompanyClass company;

		public PaymentsClass(CompanyClass company) => this.company = company;

		public Payments_Invoices Invoices => G<Payments_Invoices>() ?? Make<Payments_Invoices>(new Payments_InvoicesClass());
		public Payments_Checks Checks => G<Payments_Checks>() ?? Make<Payments_Checks>(new Payments_ChecksClass());
		public BoRcptTypes DocType { get => G<BoRcptTypes>(); set => S(value); }
		public BoYesNoEnum HandWritten { get => G<BoYesNoEnum>(); set => S(value); }
		public DateTime DocDate { get => G<DateTime>(); set => S(value); }
		public DateTime DueDate { get => G<DateTime>(); set => S(value); }
		public string CardCode { get => G<string>(); set => S(value); }
		public int Series { get => G<int>(); set => S(value); }
		public string CashAccount { get => G<string>(); set => S(value); }
		public double CashSum { get => G<double>(); set => S(value); }
		public string TransferAccount { get => G<string>(); set => S(value); }
		public double TransferSum { get => G<double>(); set => S(value); }
		public DateTime TransferDate { get => G<DateTime>(); set => S(value); }
		public string CheckAccount { get => G<string>(); set => S(value); }
		public string Remarks { get => G<string>(); set => S(value); }
		public string JournalRemarks { get => G<string>(); set => S(value); }
		public string Reference1 { get => G<string>(); set => S(value); }
		public string CounterReference { get => G<string>(); set => S(value); }
		public string PayToCode { get => G<string>(); set => S(value); }

		/// <summary>Each invoice line's SumApplied raises that OINV row's PaidToDate; paid up to its DocTotal, it closes.</summary>
		public int Add()
		{
			if (string.IsNullOrEmpty(CardCode)) return company.Fail(-10, "No business partner (CardCode) given");
			foreach (var r in ((Record)Invoices).Rows.Where(r => r.ContainsKey("DocEntry")))
				StandIn.Scalar(company.Db, "UPDATE OINV SET PaidToDate = PaidToDate + @p1, " +
					"DocStatus = CASE WHEN PaidToDate + @p1 >= DocTotal - 0.005 THEN 'C' ELSE DocStatus END WHERE DocEntry = @p0",
					r["DocEntry"], r.TryGetValue("SumApplied", out var s) ? s : 0.0);
			return company.Added(BoObjectTypes.oIncomingPayments.ToString(), StandIn.NextKey(BoObjectTypes.oIncomingPayments.ToString()), Copy());
		}
	}

	public class Payments_InvoicesClass : Lines, IPayments_Invoices, Payments_Invoices
	{
		public int DocEntry { get => G<int>(); set => S(value); }
		public double SumApplied { get => G<double>(); set => S(value); }
	}

	public class Payments_ChecksClass : Lines, IPayments_Checks, Payments_Checks
	{
		public DateTime DueDate { get => G<DateTime>(); set => S(value); }
		public int CheckNumber { get => G<int>(); set => S(value); }
		public string CountryCode { get => G<string>(); set => S(value); }
		public string BankCode { get => G<string>(); set => S(value); }
		public BoYesNoEnum Trnsfrable { get => G<BoYesNoEnum>(); set => S(value); }
		public double CheckSum { get => G<double>(); set => S(value); }
	}

	public class StockTransferClass : Record, IStockTransfer, StockTransfer
	{
		readonly CompanyClass company;
		readonly BoObjectTypes type;

		public StockTransferClass(CompanyClass company, BoObjectTypes type)
		{
			this.company = company;
			this.type = type;
			DocObjectCode = type;
		}

		public BoObjectTypes DocObjectCode { get => G<BoObjectTypes>(); set => S(value); }
		public string CardCode { get => G<string>(); set => S(value); }
		public string Comments { get => G<string>(); set => S(value); }
		public DateTime DocDate { get => G<DateTime>(); set => S(value); }
		public string FromWarehouse { get => G<string>(); set => S(value); }
		public string ToWarehouse { get => G<string>(); set => S(value); }
		public int Series { get => G<int>(); set => S(value); }
		public int SalesPersonCode { get => G<int>(); set => S(value); }
		public StockTransfer_Lines Lines => G<StockTransfer_Lines>() ?? Make<StockTransfer_Lines>(new StockTransfer_LinesClass());

		/// <summary>
		/// Moves no stock in this stub and checks no warehouse, unlike the DI API, where a transfer
		/// changes the warehouses' quantities.
		/// </summary>
		public int Add()
		{
			if (!((Record)Lines).Filled("ItemCode")) return company.Fail(-5002, "The document has no lines");
			return company.Added(type.ToString(), StandIn.NextKey(type.ToString()), Copy());
		}
	}

	public class StockTransfer_LinesClass : Lines, IStockTransfer_Lines, StockTransfer_Lines
	{
		public string FromWarehouseCode { get => G<string>(); set => S(value); }
		public string WarehouseCode { get => G<string>(); set => S(value); }
		public string ItemCode { get => G<string>(); set => S(value); }
		public double Quantity { get => G<double>(); set => S(value); }
		public int BaseEntry { get => G<int>(); set => S(value); }
		public int BaseLine { get => G<int>(); set => S(value); }
		public InvBaseDocTypeEnum BaseType { get => G<InvBaseDocTypeEnum>(); set => S(value); }
	}
}
