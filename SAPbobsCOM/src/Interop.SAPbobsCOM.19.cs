/*
 * Declares managed wrappers for COM classes covering sales app settings, sales forecasts and their
 * lines, sales opportunities with their competition, interest, line, partner and reason rows, and
 * sales opportunity competitor setup. No method has a managed body. Each is an extern InternalCall
 * member that the runtime routes to the COM object created from the class GUID, with strings
 * marshaled as BSTRs. On the competitor setup service, AddSalesOpportunityCompetitorSetup returns
 * a params object. That params type is what GetSalesOpportunityCompetitorSetup and
 * DeleteSalesOpportunityCompetitorSetup take and what the list collection holds.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace SAPbobsCOM
{
	/// <summary>
	/// Values reach GetDataInterface on the competitor setup service as plain integers 0, 1 and 2,
	/// so renumbering a member changes what the COM side receives.
	/// </summary>
	[Guid("19CD9C63-B193-49EE-8734-5D5BDEEC740F")]
	public enum SalesOpportunityCompetitorsSetupServiceDataInterfaces
	{
		socssSalesOpportunityCompetitorSetup = 0,
		socssSalesOpportunityCompetitorSetupParamsCollection = 1,
		socssSalesOpportunityCompetitorSetupParams = 2,
	}

	/// <summary>
	/// FCanCreate with ComImport lets callers construct this with new, which asks COM for the
	/// object registered under this GUID. ClassInterfaceType.None means no extra class interface is
	/// generated, so members are reached through the implemented interfaces.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("5FFE0233-4333-4991-9C88-79AD298B6F48")]
	public class SalesAppSettingClass : ISalesAppSetting, SalesAppSetting
	{
		/// <summary>
		/// Late-bound callers locate members by these DispId numbers rather than by name, so each
		/// DispId must match the COM interface exactly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		/// <summary>
		/// FromXMLFile takes a path and FromXMLString takes XML text. Both are input-only BSTR
		/// parameters, so nothing is copied back into the caller's string.
		/// </summary>
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Declares the same five XML members under the same DispIds as SalesAppSettingClass. The GUID
	/// and implemented interfaces differ, so a cast to the other class's interfaces fails.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("7600B22F-27E0-4CA3-A4AC-8131CE79F8C5"), ComImport]
	public class SalesAppSettingParamsClass : ISalesAppSettingParams, SalesAppSettingParams
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Mixes record members (Add, Update, Remove, GetByKey) with XML export members whose DispIds
	/// jump from 9 to 60.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, ClassInterface(ClassInterfaceType.None), Guid("3E6CC39D-A5A5-43E7-856E-4A1D4D97A77D")]
	public class SalesForecastClass : ISalesForecast, SalesForecast
	{
		/// <summary>
		/// The int result is exactly what the COM method returns; no managed code here interprets
		/// or checks it.
		/// </summary>
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Add();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
		public virtual extern int Update();
		[DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Remove();
		/// <summary>
		/// The key goes across by value as an [In] int, and the outcome comes back as a bool.
		/// </summary>
		[DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([In] int lID);
		/// <summary>
		/// FileName is marshaled In and Out, so after the call the caller's variable may hold a
		/// different string from the one passed.
		/// </summary>
		[DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([In, Out, MarshalAs(UnmanagedType.BStr)] ref string FileName);
		[DispId(60), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();
		/// <summary>
		/// Unlike SaveXML, SaveToFile takes its path as input only, so the caller's string is never
		/// replaced.
		/// </summary>
		[DispId(61), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
	}

	/// <summary>
	/// Its Add and Delete return void, unlike the int-returning Add on SalesForecastClass.
	/// </summary>
	[ComImport, Guid("8B560D21-5616-4D85-ACA9-BC8145B30A73"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class SalesForecast_LinesClass : ISalesForecast_Lines, SalesForecast_Lines
	{
		/// <summary>
		/// LineNum has no [In] attribute, but a by-value int marshals one way regardless.
		/// </summary>
		[DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
		public virtual extern void Add();
		[DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete();
	}

	/// <summary>
	/// Has the same record and XML members as SalesForecastClass, plus Close, but under different
	/// DispIds. DispIds therefore cannot be copied between the two classes.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("E7843EA1-A67D-4C9A-B61D-EABDE49D4692"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class SalesOpportunitiesClass : ISalesOpportunities, SalesOpportunities
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Add();
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([In, Out, MarshalAs(UnmanagedType.BStr)] ref string FileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern int Update();
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Remove();
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([In] int OpprId);
		/// <summary>
		/// Close returns an int straight from the COM call, like Add, Update and Remove. DispIds 6
		/// and 7 are not used by any member declared here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
		public virtual extern int Close();
		[DispId(59), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(60)]
		public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
	}

	/// <summary>
	/// Declares only SetCurrentLine and Add, at DispIds 3 and 4. Other row classes in this file
	/// place the same pair at 6/7 or 7/8.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("C27CB0AA-2304-4D4E-B292-8ED9651F34A3"), ComImport]
	public class SalesOpportunitiesCompetitionClass : ISalesOpportunitiesCompetition, SalesOpportunitiesCompetition
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
	}

	/// <summary>
	/// Places SetCurrentLine and Add at DispIds 7 and 8, not the 3 and 4 used by the competition,
	/// lines and partners classes.
	/// </summary>
	[ComImport, Guid("D48A6D0F-F063-4ED4-B1E1-59B6998EE91A"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class SalesOpportunitiesInterestsClass : ISalesOpportunitiesInterests, SalesOpportunitiesInterests
	{
		[DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
	}

	/// <summary>
	/// Uses the same DispId pair (3 and 4) as the competition and partners classes.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("B9FED360-AD27-45E1-AB8A-714FB217B022")]
	public class SalesOpportunitiesLinesClass : ISalesOpportunitiesLines, SalesOpportunitiesLines
	{
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern void Add();
	}

	/// <summary>
	/// Uses the same DispId pair (3 and 4) as the competition and lines classes.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("0DA4D491-BDE7-4126-81E1-BCDA814B5332")]
	public class SalesOpportunitiesPartnersClass : ISalesOpportunitiesPartners, SalesOpportunitiesPartners
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
	}

	/// <summary>
	/// Places SetCurrentLine and Add at DispIds 6 and 7.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("C3B4DABB-A057-4D70-AE0C-7ABD7A4254B0"), ClassInterface(ClassInterfaceType.None)]
	public class SalesOpportunitiesReasonsClass : ISalesOpportunitiesReasons, SalesOpportunitiesReasons
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
	}

	/// <summary>
	/// Serves as the data object that the service's Add and Update methods take and that
	/// GetSalesOpportunityCompetitorSetup returns.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("5CCE45B6-F63F-4CEE-9FF8-F05F0943C696"), ClassInterface(ClassInterfaceType.None)]
	public class SalesOpportunityCompetitorSetupClass : ISalesOpportunityCompetitorSetup, SalesOpportunityCompetitorSetup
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
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Is the type that AddSalesOpportunityCompetitorSetup returns, that Get and Delete accept, and
	/// that the collection's Item and Add hand back.
	/// </summary>
	[Guid("BB7C303A-1C58-4718-98BA-318FBCDB3502"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
	public class SalesOpportunityCompetitorSetupParamsClass : ISalesOpportunityCompetitorSetupParams, SalesOpportunityCompetitorSetupParams
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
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
	/// DefaultMember("Item") pairs with Item's DispId 0, so late-bound callers can index the object
	/// directly. IEnumerable makes it usable in a C# foreach.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, Guid("2A1B975B-3697-472C-A9AA-57B400510C93"), DefaultMember("Item"), ClassInterface(ClassInterfaceType.None)]
	public class SalesOpportunityCompetitorSetupParamsCollectionClass : ISalesOpportunityCompetitorSetupParamsCollection, SalesOpportunityCompetitorSetupParamsCollection, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the standard COM new-enum slot. The custom marshaler wraps the returned
		/// IEnumVARIANT as a .NET IEnumerator, and FRestricted hides the member from type library
		/// browsers.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
		/// <summary>
		/// vtIndex is marshaled as a VARIANT, so any boxed value goes across. Which index values
		/// are valid is decided by the COM object.
		/// </summary>
		[DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SalesOpportunityCompetitorSetupParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
		/// <summary>
		/// Takes no argument and returns the params object through a typed interface rather than
		/// IDispatch.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SalesOpportunityCompetitorSetupParams Add();
		/// <summary>
		/// The collection has only export members, no From methods, and its XML DispIds start at 3
		/// instead of 1.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	}

	/// <summary>
	/// Splits its members into generic data-interface factories (DispIds 1 to 3) and typed setup
	/// operations (DispIds 10 to 14).
	/// </summary>
	[Guid("64D39F13-2594-4AE9-A4C1-E32EA143C3C7"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, ClassInterface(ClassInterfaceType.None)]
	public class SalesOpportunityCompetitorsSetupServiceClass : ISalesOpportunityCompetitorsSetupService, SalesOpportunityCompetitorsSetupService
	{
		/// <summary>
		/// The result is marshaled from IDispatch as a plain object, so it must be cast before its
		/// members can be used through a typed interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([In] SalesOpportunityCompetitorsSetupServiceDataInterfaces enumMSDI);
		/// <summary>
		/// Takes a file path, while GetDataInterfaceFromXMLString takes XML text. Both return
		/// untyped objects that need a cast.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
		/// <summary>
		/// Returns a params object rather than the setup itself. Callers keep that params object to
		/// later fetch or delete the same entry.
		/// </summary>
		[DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SalesOpportunityCompetitorSetupParams AddSalesOpportunityCompetitorSetup([In, MarshalAs(UnmanagedType.Interface)] SalesOpportunityCompetitorSetup pISalesOpportunityCompetitorSetup);
		/// <summary>
		/// Returns void, so nothing comes back from an update except through a thrown COM error.
		/// </summary>
		[DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void UpdateSalesOpportunityCompetitorSetup([In, MarshalAs(UnmanagedType.Interface)] SalesOpportunityCompetitorSetup pISalesOpportunityCompetitorSetup);
		/// <summary>
		/// Takes the params object, not the full setup, as its argument.
		/// </summary>
		[DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DeleteSalesOpportunityCompetitorSetup([In, MarshalAs(UnmanagedType.Interface)] SalesOpportunityCompetitorSetupParams pISalesOpportunityCompetitorSetupParams);
		[DispId(13), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SalesOpportunityCompetitorSetup GetSalesOpportunityCompetitorSetup([In, MarshalAs(UnmanagedType.Interface)] SalesOpportunityCompetitorSetupParams pISalesOpportunityCompetitorSetupParams);
		/// <summary>
		/// Returns the collection defined above; each item can be passed directly to Get or Delete.
		/// </summary>
		[DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern SalesOpportunityCompetitorSetupParamsCollection GetSalesOpportunityCompetitorSetupList();
	}
}
