/*
 * Declares the COM interop types for bank statements, bank pages and bank-charges allocation
 * codes, so .NET code can create and call objects served by an external COM library. Each
 * creatable interface names a coclass through CoClass, so writing new BankStatement() creates a
 * BankStatementClass, and the runtime activates the COM object registered under that class's Guid.
 * Every class method is extern with InternalCall, so the runtime forwards each call to the COM
 * object and turns a failing HRESULT into a COMException. Collections expose Item, Add and a COM
 * enumerator. The service class moves allocation codes in and out through params objects that
 * identify them.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Collections;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	using System.Reflection;
	
	/// <summary>
	/// The body is empty because every member comes from IBankChargesAllocationCodesParams. The
	/// attributes only let C# apply new to this interface, which the language turns into creating
	/// the CoClass type and casting the result back to the interface.
	/// </summary>
	[ComImport, Guid("9A61C20F-B9B0-4299-A17F-EF91DC805AEB"), CoClass(typeof(BankChargesAllocationCodesParamsClass)), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public interface BankChargesAllocationCodesParams : IBankChargesAllocationCodesParams
	{
	}

	/// <summary>
	/// The interface Guid is what the runtime asks the COM object for when casting, so it must
	/// equal the type library's value; a mismatch makes casts from the created object throw
	/// InvalidCastException.
	/// </summary>
	[ComImport, Guid("1CBABC7A-347F-48EA-A6F6-FCA17C04A159"), TypeLibType(TypeLibTypeFlags.FCanCreate), CoClass(typeof(BankChargesAllocationCodesServiceClass))]
	public interface BankChargesAllocationCodesService : IBankChargesAllocationCodesService
	{
	}

	[ComImport, Guid("842BE793-D5A4-4C52-B7C1-99E189D39B8D"), CoClass(typeof(BankPagesClass)), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public interface BankPages : IBankPages
	{
	}

	[ComImport, Guid("D68B336E-19AF-4033-8308-BA6A03D3C535"), TypeLibType(TypeLibTypeFlags.FCanCreate), CoClass(typeof(BankStatementClass))]
	public interface BankStatement : IBankStatement
	{
	}

	[Guid("DAB0264E-58F1-4024-BA03-EE55FE4BB12E"), CoClass(typeof(BankStatementParamsClass)), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public interface BankStatementParams : IBankStatementParams
	{
	}

	[ComImport, Guid("5BD5C9AB-52F6-411E-992F-1D507D70F6C1"), TypeLibType(TypeLibTypeFlags.FCanCreate), CoClass(typeof(BankStatementRowClass))]
	public interface BankStatementRow : IBankStatementRow
	{
	}

	[Guid("19A76A7C-7D0A-43FB-B70C-2338FCAA6453"), CoClass(typeof(BankStatementRowsClass)), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public interface BankStatementRows : IBankStatementRows
	{
	}

	[ComImport, Guid("1D2BD23C-C2FC-447C-B63E-4D4A321ECEED"), CoClass(typeof(BankStatementsClass)), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public interface BankStatements : IBankStatements
	{
	}

	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("B6D42A3B-BAEB-4A65-BA49-E5A89BC8EAFA"), CoClass(typeof(BankStatementsFilterClass))]
	public interface BankStatementsFilter : IBankStatementsFilter
	{
	}

	[ComImport, Guid("24323C3C-1853-425E-96F9-1D441B2D462F"), TypeLibType(TypeLibTypeFlags.FCanCreate), CoClass(typeof(BankStatementsImportFileClass))]
	public interface BankStatementsImportFile : IBankStatementsImportFile
	{
	}

	/// <summary>
	/// Collection of BankChargesAllocationCodeParams entries. DefaultMember("Item") makes Item the
	/// default member, so late-bound callers can index the object directly, and implementing
	/// IEnumerable lets C# foreach over it.
	/// </summary>
	[ComImport, Guid("4B310591-7DB5-48EE-BB34-A2F954D41897"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), DefaultMember("Item")]
	public class BankChargesAllocationCodesParamsClass : IBankChargesAllocationCodesParams, BankChargesAllocationCodesParams, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM new-enum member. The custom marshaler wraps the IEnumVARIANT that
		/// the server returns in a .NET IEnumerator, so each foreach step fetches the next element
		/// from the COM side. FRestricted hides the member from type-library browsers and scripting
		/// clients.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
		/// <summary>
		/// DispId 0 is the COM default value member, matching DefaultMember above. The index
		/// travels as a VARIANT (UnmanagedType.Struct), so an int or a string can be passed. Which
		/// kinds of index and which range are accepted is decided by the COM server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankChargesAllocationCodeParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
		/// <summary>
		/// Takes no argument. The server creates the entry and returns it, so callers set its
		/// properties on the returned object rather than building one first.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankChargesAllocationCodeParams Add();
		/// <summary>
		/// ToXMLFile, ToXMLString and GetXMLSchema give the collection's content as XML, either to
		/// a file or as a string, and return the schema that content follows. The same trio appears
		/// on each data class below.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	}

	/// <summary>
	/// Service object for allocation codes. Get, Delete and SetDefault take a
	/// BankChargesAllocationCodeParams, while Add and Update take the full
	/// BankChargesAllocationCode. GetBankChargesAllocationCodeList returns a params collection
	/// whose Item entries can be passed back into Get, Delete or SetDefault.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("1CBABC7A-347F-48EA-A6F6-FCA17C04A159"), ClassInterface(ClassInterfaceType.None), ComImport]
	public class BankChargesAllocationCodesServiceClass : IBankChargesAllocationCodesService, BankChargesAllocationCodesService
	{
		/// <summary>
		/// Returns a data object created by the server, typed only as IDispatch. The caller casts
		/// it to the interface that matches the enum value passed. For example,
		/// bcacsBankChargesAllocationCode (value 0) yields a BankChargesAllocationCode to fill and
		/// hand to AddBankChargesAllocationCode.
		/// </summary>
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([In] BankChargesAllocationCodesServiceDataInterfaces enumMSDI);
		/// <summary>
		/// The XML variants build the same kind of data object from a file or a string instead of
		/// from an enum value; the caller still has to cast the IDispatch result.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
		/// <summary>
		/// Add returns a params object rather than void, which gives back a value that Get, Delete
		/// and SetDefault accept.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankChargesAllocationCodeParams AddBankChargesAllocationCode([In, MarshalAs(UnmanagedType.Interface)] BankChargesAllocationCode pIBankChargesAllocationCode);
		/// <summary>
		/// Update and Delete return nothing, so a rejected call shows up only as a COMException
		/// raised from the failing HRESULT.
		/// </summary>
		[DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void UpdateBankChargesAllocationCode([In, MarshalAs(UnmanagedType.Interface)] BankChargesAllocationCode pIBankChargesAllocationCode);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
		public virtual extern void DeleteBankChargesAllocationCode([In, MarshalAs(UnmanagedType.Interface)] BankChargesAllocationCodeParams pIBankChargesAllocationCodeParams);
		[DispId(13), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankChargesAllocationCode GetBankChargesAllocationCode([In, MarshalAs(UnmanagedType.Interface)] BankChargesAllocationCodeParams pIBankChargesAllocationCodeParams);
		[DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankChargesAllocationCodesParams GetBankChargesAllocationCodeList();
		[DispId(15), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetDefaultBankChargesAllocationCode([In, MarshalAs(UnmanagedType.Interface)] BankChargesAllocationCodeParams pIBankChargesAllocationCodeParams);
	}

	/// <summary>
	/// Selects the object type for GetDataInterface. The members take the implicit values 0, 1 and
	/// 2 in order, and those integers are what reach the COM server, so inserting or reordering
	/// members changes which object type is requested.
	/// </summary>
	[Guid("EE45CFCD-9930-41C0-9C2B-46115E50B8FC")]
	public enum BankChargesAllocationCodesServiceDataInterfaces
	{
		bcacsBankChargesAllocationCode,
		bcacsBankChargesAllocationCodesParams,
		bcacsBankChargesAllocationCodeParams
	}

	/// <summary>
	/// Unlike the collection and XML classes, this class has int-returning Add, Update and Remove
	/// and a bool GetByKey. The ints come back from the server unchanged, because no code here maps
	/// them to exceptions.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, Guid("842BE793-D5A4-4C52-B7C1-99E189D39B8D")]
	public class BankPagesClass : IBankPages, BankPages
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Add();
		/// <summary>
		/// FileName is passed by reference as an in/out BSTR. The server may replace the string,
		/// and the caller's variable then holds the new value after the call.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([In, Out, MarshalAs(UnmanagedType.BStr)] ref string FileName);
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Update();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern int Remove();
		/// <summary>
		/// Looks a record up by an account code plus an int sequence. The bool result comes
		/// straight from the server, while a failing HRESULT still throws.
		/// </summary>
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([In, MarshalAs(UnmanagedType.BStr)] string AccountCode, [In] int Sequence);
		/// <summary>
		/// The DispIds jump from 5 to 27 here. Late-bound callers dispatch by these IDs, so they
		/// must stay equal to the type library's values and not be renumbered to make them
		/// contiguous.
		/// </summary>
		[DispId(27), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();
		[DispId(28), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
	}

	/// <summary>
	/// Data object for one bank statement. FromXMLFile and FromXMLString load XML content into the
	/// object, the opposite direction of ToXMLFile and ToXMLString. The same five members, with the
	/// same DispIds 1 to 5, repeat in BankStatementParamsClass, BankStatementRowClass,
	/// BankStatementsFilterClass and BankStatementsImportFileClass.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("D68B336E-19AF-4033-8308-BA6A03D3C535"), ComImport]
	public class BankStatementClass : IBankStatement, BankStatement
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Values are implicit and consecutive from 0, so bsdtReceipts is 0 and bsdtJournalEntry is 8.
	/// An integer read from the server maps back by position, so the member order must match the
	/// type library.
	/// </summary>
	[Guid("4862E7A8-CF8F-4F20-AF1F-49B75060CAD4")]
	public enum BankStatementDocTypeEnum
	{
		bsdtReceipts,
		bsdtPaymentToVendor,
		bsdtInvoices,
		bsdtPurchases,
		bsdtDownPaymentIncoming,
		bsdtDownPaymentOutgoing,
		bsdtRevertInvoices,
		bsdtRevertPurchases,
		bsdtJournalEntry
	}

	/// <summary>
	/// Same XML members as BankStatementClass, bound to IBankStatementParams.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, Guid("DAB0264E-58F1-4024-BA03-EE55FE4BB12E")]
	public class BankStatementParamsClass : IBankStatementParams, BankStatementParams
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("5BD5C9AB-52F6-411E-992F-1D507D70F6C1"), ClassInterface(ClassInterfaceType.None)]
	public class BankStatementRowClass : IBankStatementRow, BankStatementRow
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// bsImported is 0, bsImportedAndAmended is 1 and bsManuallyEntered is 2. These travel as
	/// integers on the COM side, so the order carries the meaning.
	/// </summary>
	[Guid("0D41F062-16CA-4F80-A924-6C75C5DC55F1")]
	public enum BankStatementRowSourceEnum
	{
		bsImported,
		bsImportedAndAmended,
		bsManuallyEntered
	}

	/// <summary>
	/// Collection of BankStatementRow objects. Besides Item, Add and enumeration it has Remove,
	/// which takes the same VARIANT index form as Item.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("19A76A7C-7D0A-43FB-B70C-2338FCAA6453"), ClassInterface(ClassInterfaceType.None), DefaultMember("Item"), ComImport]
	public class BankStatementRowsClass : IBankStatementRows, BankStatementRows, IEnumerable
	{
		[DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
		[DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankStatementRow Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankStatementRow Add();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		[DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
	}

	/// <summary>
	/// bssExecuted is 0, bssDraft is 1 and bssOld is 2; like the other enums here, the meaning is
	/// positional.
	/// </summary>
	[Guid("F47E5A90-0489-41F0-9EED-1FB0FE5802EE")]
	public enum BankStatementStatusEnum
	{
		bssExecuted,
		bssDraft,
		bssOld
	}

	/// <summary>
	/// Collection of BankStatement objects. Unlike BankStatementRowsClass it declares no Remove, so
	/// through this class entries can be added, indexed and enumerated but not taken out.
	/// </summary>
	[DefaultMember("Item"), Guid("1D2BD23C-C2FC-447C-B63E-4D4A321ECEED"), ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class BankStatementsClass : IBankStatements, BankStatements, IEnumerable
	{
		[DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
		[DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankStatement Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BankStatement Add();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	}

	/// <summary>
	/// Same XML members and DispIds as BankStatementClass, bound to IBankStatementsFilter. Content
	/// given to FromXMLFile or FromXMLString is read by the server.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("B6D42A3B-BAEB-4A65-BA49-E5A89BC8EAFA"), ComImport]
	public class BankStatementsFilterClass : IBankStatementsFilter, BankStatementsFilter
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Same XML members and DispIds as BankStatementClass, bound to IBankStatementsImportFile,
	/// closing the set of creatable bank statement types declared here.
	/// </summary>
	[Guid("24323C3C-1853-425E-96F9-1D441B2D462F"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
	public class BankStatementsImportFileClass : IBankStatementsImportFile, BankStatementsImportFile
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
}
