// A stand-in for the ERP's DI API, for runs and tests here: the company connection over the company database's
// SQLite file (<Server>/<CompanyDB>.db, as the SQL Server stand-in names it), its services and business partners.
// It contacts no licence server.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	public class CompanyClass : ICompany, Company
	{
		public bool Connected { get; private set; }
		public string LicenseServer { get; set; }
		public string CompanyDB { get; set; }
		public string UserName { get; set; }
		public string Password { get; set; }
		public BoSuppLangs language { get; set; }
		public string Server { get; set; }
		public BoDataServerTypes DbServerType { get; set; }
		public string DbUserName { get; set; }
		public string DbPassword { get; set; }

		internal string Db;
		int errCode;
		string errMsg = "", newKey = "";

		/// <summary>
		/// Password, LicenseServer, DbServerType and the database user are never checked in this
		/// stub, so any user name connects if the file exists, unlike the DI API, which rejects a
		/// wrong user or password.
		/// </summary>
		public int Connect()
		{
			Connected = false;
			if (string.IsNullOrEmpty(CompanyDB) || string.IsNullOrEmpty(UserName)) return Fail(-1, "Company database and user name are required");
			Db = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Server ?? "", CompanyDB + ".db");
			if (!File.Exists(Db)) return Fail(-111, "Company database '" + CompanyDB + "' not found on server '" + Server + "'");
			StandIn.Scalar(Db, "SELECT 1");
			Connected = true;
			return Fail(0, "");
		}

		public void Disconnect() => Connected = false;

		public object GetBusinessObject(BoObjectTypes Object)
		{
			if (!Connected) throw StandIn.Error("You are not connected to a company");
			// Only these object types are offered in this stub, and the rest throw; the DI API
			// gives objects for many more, such as items.
			switch (Object)
			{
				case BoObjectTypes.oInvoices:
				case BoObjectTypes.oCreditNotes:
				case BoObjectTypes.oOrders:
				case BoObjectTypes.oDrafts: return new DocumentsClass(this, Object);
				case BoObjectTypes.oIncomingPayments: return new PaymentsClass(this);
				case BoObjectTypes.oStockTransfer:
				case BoObjectTypes.oInventoryTransferRequest:
				case BoObjectTypes.oStockTransferDraft: return new StockTransferClass(this, Object);
				case BoObjectTypes.oBusinessPartners: return new BusinessPartnersClass { Company = this };
			}
			throw StandIn.Error("Object type " + Object + " is not available");
		}

		public CompanyService GetCompanyService() => new CompanyServiceClass { Company = this };

		public void GetLastError(out int errCode, out string errMsg)
		{
			errCode = this.errCode;
			errMsg = this.errMsg;
		}

		public void GetNewObjectCode(out string Key) => Key = newKey;

		/// <summary>Records the outcome of a call and returns its code.</summary>
		internal int Fail(int code, string msg)
		{
			errCode = code;
			errMsg = msg;
			return code;
		}

		/// <summary>Records a successful Add: GetNewObjectCode gives its key.</summary>
		internal int Added(string type, int key, object copy)
		{
			StandIn.Keep(type, key, copy);
			newKey = key.ToString();
			return Fail(0, "");
		}
	}

	public class BusinessPartnersClass : IBusinessPartners, BusinessPartners
	{
		internal CompanyClass Company;

		/// <summary>
		/// In this stub GetByKey only tells whether the CardCode exists and fills no fields,
		/// whereas the DI API's GetByKey loads the partner's data.
		/// </summary>
		public bool GetByKey(string CardCode) =>
			Convert.ToInt64(StandIn.Scalar(Company.Db, "SELECT COUNT(*) FROM OCRD WHERE CardCode = @p0 COLLATE NOCASE", CardCode)) > 0;
	}

	public class CompanyServiceClass : ICompanyService, CompanyService
	{
		internal CompanyClass Company;

		public object GetBusinessService(ServiceTypes serviceCode)
		{
			if (serviceCode != ServiceTypes.DepositsService) throw StandIn.Error("Service " + serviceCode + " is not available");
			return new DepositsServiceClass { Company = Company };
		}

		public GeneralService GetGeneralService(string pServiceCode) => new GeneralServiceClass { Code = pServiceCode };
	}

	public class DepositsServiceClass : IDepositsService, DepositsService
	{
		internal CompanyClass Company;

		public object GetDataInterface(DepositsServiceDataInterfaces Interface)
		{
			if (Interface == DepositsServiceDataInterfaces.dsDeposit) return new DepositClass();
			if (Interface == DepositsServiceDataInterfaces.dsDepositParams) return new DepositParamsClass();
			throw StandIn.Error("Data interface " + Interface + " is not available");
		}

		/// <summary>Refuses, by throwing as the ERP's services do, a deposit without a deposit or allocation account.</summary>
		public DepositParams AddDeposit(Deposit pIDeposit)
		{
			if (string.IsNullOrEmpty(pIDeposit.DepositAccount) || string.IsNullOrEmpty(pIDeposit.AllocationAccount))
			{
				Company.Fail(-5002, "Deposit account and allocation account are required");
				throw new COMException("Deposit account and allocation account are required", -5002);
			}
			var key = StandIn.NextKey("Deposits");
			StandIn.Keep("Deposits", key, ((DepositClass)pIDeposit).Copy());
			return new DepositParamsClass { AbsEntry = key };
		}
	}

	public class DepositClass : Record, IDeposit, Deposit
	{
		public BoDepositTypeEnum DepositType { get => G<BoDepositTypeEnum>(); set => S(value); }
		public string DepositCurrency { get => G<string>(); set => S(value); }
		public string AllocationAccount { get => G<string>(); set => S(value); }
		public string DepositAccount { get => G<string>(); set => S(value); }
		public double TotalLC { get => G<double>(); set => S(value); }
		public string JournalRemarks { get => G<string>(); set => S(value); }
		public string BankReference { get => G<string>(); set => S(value); }
		public string Bank { get => G<string>(); set => S(value); }
		public string BankAccountNum { get => G<string>(); set => S(value); }
		public DateTime DepositDate { get => G<DateTime>(); set => S(value); }
	}

	public class DepositParamsClass : IDepositParams, DepositParams
	{
		public int AbsEntry { get; set; }
	}

	/// <summary>A user-defined object's service: it keeps each document asked for by its DocEntry (or Code), with
	/// the properties and child lines set on it, under StandIn.Objects[service code].</summary>
	public class GeneralServiceClass : IGeneralService, GeneralService
	{
		internal string Code;

		public object GetDataInterface(GeneralServiceDataInterfaces Interface) =>
			Interface == GeneralServiceDataInterfaces.gsGeneralData ? new GeneralDataClass() : (object)new GeneralDataParamsClass();

		public GeneralData GetByParams(GeneralDataParams pIGeneralDataParams)
		{
			var p = ((Record)pIGeneralDataParams).Rows[0];
			var key = p.TryGetValue("DocEntry", out var k) || p.TryGetValue("Code", out k) ? k : throw StandIn.Error("No key given");
			// A key that is not stored yet gets a new record here, where the DI API throws for a
			// missing record.
			if (StandIn.Find(Code, key) is GeneralDataClass d) return d;
			d = new GeneralDataClass();
			foreach (var e in p) d.SetProperty(e.Key, e.Value);
			StandIn.Keep(Code, key, d);
			return d;
		}

		public void Close(GeneralDataParams pIGeneralDataParams) => GetByParams(pIGeneralDataParams).SetProperty("Status", "C");

		public void Update(GeneralData pIGeneralData)
		{
			var p = ((Record)pIGeneralData).Rows[0];
			StandIn.Keep(Code, p.TryGetValue("DocEntry", out var k) || p.TryGetValue("Code", out k) ? k : throw StandIn.Error("No key given"), pIGeneralData);
		}
	}

	public class GeneralDataParamsClass : Record, IGeneralDataParams, GeneralDataParams
	{
		public void SetProperty(string Name, object Value) => Rows[0][Name] = Value;
	}

	public class GeneralDataClass : Record, IGeneralData, GeneralData
	{
		public void SetProperty(string Name, object Value) => Rows[0][Name] = Value;
		public GeneralDataCollection Child(string Name) =>
			Rows[0].TryGetValue(Name, out var c) ? (GeneralDataCollection)c : Make<GeneralDataCollection>(new GeneralDataCollectionClass(), Name);
	}

	/// <summary>A user-defined object's child lines; a line is there once asked for.</summary>
	public class GeneralDataCollectionClass : IGeneralDataCollection, GeneralDataCollection
	{
		public readonly List<GeneralDataClass> Items = new List<GeneralDataClass>();

		/// <summary>
		/// An index past the end adds blank lines in this stub; the DI API throws there and adds
		/// child lines through the collection's Add.
		/// </summary>
		public GeneralData Item(object Index)
		{
			while (Items.Count <= Convert.ToInt32(Index)) Items.Add(new GeneralDataClass());
			return Items[Convert.ToInt32(Index)];
		}
	}
}
