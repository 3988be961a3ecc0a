/*
 * Declares COM classes for business partner, business place, customs number and call argument
 * objects. Each class carries a class GUID, so constructing one with new asks COM to create the
 * matching component. Every method is an extern InternalCall with no managed body. The runtime
 * forwards each call to the COM object, converting strings to and from BSTRs, object indexes to
 * VARIANTs, and object results from IDispatch pointers. Many classes share one XML round-trip set,
 * the collection classes add Item, Add and an enumerator, and the enums travel as plain integers.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Security;

[assembly: AssemblyVersion("9.0.0.0")]
namespace SAPbobsCOM
{
	/// <summary>
	/// ClassInterfaceType.None means no extra class interface is generated, so callers reach these
	/// members through the listed interfaces, and the Guid is the class identifier COM uses to
	/// create the object.
	/// </summary>
	[ComImport]
	[Guid("3329D652-8FFF-4076-B051-A4B503878986")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class BusinessPartnerPropertyClass : IBusinessPartnerProperty, BusinessPartnerProperty
	{
		/// <summary>
		/// The DispId values are the dispatch IDs that late-bound callers resolve, so renumbering
		/// them would send those calls to a different member; the file name goes out as an In-only
		/// BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		/// <summary>
		/// The BSTR returned by the component is converted into a managed string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		/// <summary>
		/// Returns the schema text as a BSTR converted to a managed string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();

		/// <summary>
		/// Only the path crosses to the component; reading the file happens on the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		public virtual extern void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		/// <summary>
		/// The XML text is marked In, so nothing is copied back into the caller's string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
	/// <summary>
	/// Carries the same five XML members with the same dispatch IDs as
	/// BusinessPartnerPropertyClass; only the class GUID and the implemented interfaces differ.
	/// </summary>
	[ComImport]
	[Guid("51090998-B57D-4A0B-A634-4664FE76FA57")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class BusinessPartnerPropertyParamsClass : IBusinessPartnerPropertyParams, BusinessPartnerPropertyParams
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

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
		public virtual extern void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
	/// <summary>
	/// Record-style object whose Add, Update, Remove, Cancel and Close return an int produced by
	/// the component, while GetByKey loads by a string key and reports success as a bool.
	/// </summary>
	[ComImport]
	[Guid("4A1DF035-9612-4CCC-B9B8-C58511D0D705")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class BusinessPartnersClass : IBusinessPartners, BusinessPartners
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(50)]
		public virtual extern int Add();

		/// <summary>
		/// CardCode has no In attribute, but a string parameter is marshalled in only by default,
		/// so it still goes out as a BSTR without being copied back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(57)]
		public virtual extern bool GetByKey([MarshalAs(UnmanagedType.BStr)] string CardCode);

		/// <summary>
		/// Marked In and Out and passed by ref, so the component may write a different string back
		/// into the caller's variable; callers must pass a variable, not a literal.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(59)]
		public virtual extern void SaveXML([In][Out][MarshalAs(UnmanagedType.BStr)] ref string FileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(60)]
		public virtual extern int Update();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(74)]
		public virtual extern int Remove();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(75)]
		public virtual extern int Cancel();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(76)]
		public virtual extern int Close();

		/// <summary>
		/// Returns the XML as a string, whereas SaveToFile writes it to the path it is given.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(145)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(146)]
		public virtual extern void SaveToFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);

		/// <summary>
		/// Takes a BSTR named FileName and hands back the component's int result unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(191)]
		public virtual extern int UpdateFromXML([In][MarshalAs(UnmanagedType.BStr)] string FileName);
	}
	/// <summary>
	/// Service object that hands out data objects, either from an enum selector or from XML, and
	/// accepts two of them in CreateOpenBalance.
	/// </summary>
	[ComImport]
	[Guid("EEA5B4B4-F1E5-4CC2-9514-C80EE92DF9C2")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class BusinessPartnersServiceClass : IBusinessPartnersService, BusinessPartnersService
	{
		/// <summary>
		/// The enum is passed as its integer, so bpsdiBPCodes sends 1; the result comes back as an
		/// IDispatch-based object that the caller must cast to the interface it expects.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([In] BusinessPartnersServiceDataInterfaces enumMSDI);

		/// <summary>
		/// Builds the data object from XML read at the given path instead of from an enum value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

		/// <summary>
		/// Both arguments are marshalled as COM interface pointers and marked In only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(10)]
		public virtual extern void CreateOpenBalance([In][MarshalAs(UnmanagedType.Interface)] OpenningBalanceAccount pIOpenningBalanceAccount, [In][MarshalAs(UnmanagedType.Interface)] BPCodes pBPCodes);
	}
	/// <summary>
	/// No member has an explicit value, so bpsdiOpenningBalanceAccount is 0 and bpsdiBPCodes is 1;
	/// reordering or inserting members changes the integers the component receives.
	/// </summary>
	[Guid("D092E7B6-BDD7-43AD-9002-0F78D1F99E38")]
	public enum BusinessPartnersServiceDataInterfaces
	{
		bpsdiOpenningBalanceAccount,
		bpsdiBPCodes
	}
	/// <summary>
	/// Line collection worked through SetCurrentLine, Add and Delete; Delete takes no argument, so
	/// which entry it affects is decided by state held inside the component.
	/// </summary>
	[ComImport]
	[Guid("EF78E12B-50D7-424C-9314-1275E4EEAF23")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class BusinessPlaceIENumbersClass : IBusinessPlaceIENumbers, BusinessPlaceIENumbers
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void Add();

		/// <summary>
		/// Passes the line number straight through as a 32-bit int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		public virtual extern void SetCurrentLine(int LineNum);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(8)]
		public virtual extern void Delete();
	}
	/// <summary>
	/// Same Add, SetCurrentLine and Delete shape and dispatch IDs as BusinessPlaceIENumbersClass.
	/// </summary>
	[ComImport]
	[Guid("08F4BA3C-A72A-4612-B5D4-F3E1C120004E")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class BusinessPlaceTributaryInfosClass : IBusinessPlaceTributaryInfos, BusinessPlaceTributaryInfos
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void Add();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		public virtual extern void SetCurrentLine(int LineNumber);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(8)]
		public virtual extern void Delete();
	}
	/// <summary>
	/// Unlike BusinessPartnersClass, GetByKey here takes an int identifier, and the XML helpers use
	/// low dispatch IDs 1 to 3.
	/// </summary>
	[ComImport]
	[Guid("ADDFFAB7-1BA1-4C06-8229-D3CE76605700")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class BusinessPlacesClass : IBusinessPlaces, BusinessPlaces
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern void SaveToFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		/// <summary>
		/// As with the partner SaveXML, the ref In/Out BSTR lets the component replace the caller's
		/// string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		public virtual extern void SaveXML([In][Out][MarshalAs(UnmanagedType.BStr)] ref string pbstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(6)]
		public virtual extern bool GetByKey([In] int lBplId);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(20)]
		public virtual extern int Update();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(45)]
		public virtual extern int Add();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(46)]
		public virtual extern int Remove();
	}
	/// <summary>
	/// Single-item object exposing the same XML round-trip set as the property classes.
	/// </summary>
	[ComImport]
	[Guid("B1360D3C-7B91-4D57-BA4A-EC086D4774AE")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class CCDNumberClass : ICCDNumber, CCDNumber
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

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
		public virtual extern void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
	/// <summary>
	/// Uses dispatch IDs 3 and 4 for SetCurrentLine and Add, unlike 6 and 5 in the business place
	/// line classes.
	/// </summary>
	[ComImport]
	[Guid("B9141FA1-3EC2-47AC-B722-62DCFCAF5295")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class CCDNumbersClass : ICCDNumbers, CCDNumbers
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern void SetCurrentLine(int LineNum);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		public virtual extern void Add();
	}
	/// <summary>
	/// Implicit values: cimOnRemainingAmount is 0 and cimOnOriginalSum is 1.
	/// </summary>
	[Guid("77E1609C-5B59-4AEC-BF09-BB46EF30B186")]
	public enum CalculateInterestMethodEnum
	{
		cimOnRemainingAmount,
		cimOnOriginalSum
	}
	/// <summary>
	/// Implicit values: cbYearly is 0 and cbMonthly is 1.
	/// </summary>
	[Guid("561F40AC-A356-4205-ADB1-5A53B307A1FC")]
	public enum CalculationBaseEnum
	{
		cbYearly,
		cbMonthly
	}
	/// <summary>
	/// Single call argument with the same XML round-trip members as the other item classes.
	/// </summary>
	[ComImport]
	[Guid("4DC221EF-0E47-4EB3-A14C-A92F31E956DD")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class CallArgumentClass : ICallArgument, CallArgument
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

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
		public virtual extern void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
	/// <summary>
	/// DefaultMember("Item") makes Item the default member for late-bound callers, and IEnumerable
	/// lets foreach walk the collection.
	/// </summary>
	[ComImport]
	[Guid("C8A713C7-A32D-46CC-87FC-EF65827B1E49")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("Item")]
	public class CallArgumentsClass : ICallArguments, CallArguments, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the standard new-enumerator ID; the custom marshaler wraps the component's
		/// IEnumVARIANT as a managed IEnumerator, and FRestricted hides the member from type
		/// library browsers.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();

		/// <summary>
		/// DispId 0 is the standard default-value ID; the index is marshalled as a VARIANT, so
		/// which index types are accepted is decided by the component.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CallArgument Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Returns the newly added element as a CallArgument interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CallArgument Add();

		/// <summary>
		/// The collection has ToXMLFile, ToXMLString and GetXMLSchema at IDs 3 to 5, but no FromXML
		/// members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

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
	/// Single message argument with the same XML members and dispatch IDs 1 to 5 as
	/// CallArgumentClass.
	/// </summary>
	[ComImport]
	[Guid("0278D428-E7EE-4F0D-ACE4-1CBADAE17BC2")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class CallMessageArgumentClass : ICallMessageArgument, CallMessageArgument
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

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
		public virtual extern void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
	/// <summary>
	/// Mirrors CallArgumentsClass member for member, but Item and Add return CallMessageArgument.
	/// </summary>
	[ComImport]
	[Guid("5AB3CD70-9DFD-4904-A6FC-AE99578C58BF")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("Item")]
	public class CallMessageArgumentsClass : ICallMessageArguments, CallMessageArguments, IEnumerable
	{
		/// <summary>
		/// Same new-enumerator wiring as CallArgumentsClass, giving foreach access over the
		/// elements.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();

		/// <summary>
		/// Default member at DispId 0, taking its index as a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CallMessageArgument Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Returns the newly added CallMessageArgument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CallMessageArgument Add();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		/// <summary>
		/// Returns the collection's schema text as a managed string converted from a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	}
}
