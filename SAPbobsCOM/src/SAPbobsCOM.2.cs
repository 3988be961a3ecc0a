/*
 * Declares COM interop interfaces that let managed code call an external COM component covering
 * employee ID types, employee full-name parameter collections, email groups, employee absence,
 * branch and education sub-objects, and electronic series. Each interface is imported with
 * ComImport and a fixed Guid, so the runtime binds to the existing COM interface instead of
 * generating one, and strings cross the boundary as BSTRs. The data and parameter interfaces share
 * one XML round-trip pattern: write to a file or string, read the schema, and load from a file or
 * string. The collection interfaces add enumeration, indexed lookup and Add. IEmailGroupsService
 * connects the pieces: it turns EmailGroupParams keys into EmailGroup objects and returns lists as
 * EmailGroupParamsCollection.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	/// <summary>
	/// An interface for handling employee IDs
	/// </summary>
	[ComImport]
	[Guid("17F42A0A-DF72-432D-9953-1993A831A197")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmployeeIDType
	{

		/// <summary>
		/// Early-bound calls use the vtable slot given by declaration order, while late-bound
		/// IDispatch callers use DispId 1, so both the order and the number must match the
		/// component.
		/// </summary>
		[ComVisible(true), DispId(1)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		/// <summary>
		/// The component returns a BSTR, which the marshaler converts to a managed string.
		/// </summary>
		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		/// <summary>
		/// The schema comes back as a plain string, so callers can compare it with the XML they
		/// intend to pass to FromXMLFile or FromXMLString.
		/// </summary>
		[ComVisible(true), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		/// <summary>
		/// The In attribute marks the path as input only, so it is marshaled to the component and
		/// not copied back.
		/// </summary>
		[ComVisible(true), DispId(4)]
		void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		/// <summary>
		/// The whole XML document is passed as one BSTR.
		/// </summary>
		[ComVisible(true), DispId(5)]
		void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);

	}
	/// <summary>
	/// Parameters for getting one employee ID type
	/// </summary>
	[ComImport]
	[Guid("45FA8E45-6B39-4974-ACAB-7B6A2ED8FE5A")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmployeeIDTypeParams
	{

		/// <summary>
		/// DispIds 1 to 5 match those on IEmployeeIDType, so a late-bound caller can use the same
		/// dispatch numbers for the XML methods on either object.
		/// </summary>
		[ComVisible(true), DispId(1)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		[ComVisible(true), DispId(4)]
		void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(5)]
		void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);

	}
	/// <summary>
	/// A collection of employee ID type parameters
	/// </summary>
	[ComImport]
	[Guid("BDD8F465-17AF-49ED-AA8D-50A52B849D4F")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[DefaultMember("Item")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmployeeIDTypeParamsCollection : System.Collections.IEnumerable
	{

		/// <summary>
		/// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the COM enumerator
		/// as an IEnumerator so foreach works. The new modifier hides IEnumerable.GetEnumerator,
		/// and FRestricted hides the member from type-library browsers.
		/// </summary>
		[ComVisible(true), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		new System.Collections.IEnumerator  GetEnumerator();

		/// <summary>
		/// DispId 0 is DISPID_VALUE, which matches DefaultMember("Item") and makes this the default
		/// member. The index is marshaled as a VARIANT (UnmanagedType.Struct), so any value
		/// convertible to a VARIANT can be passed, and the component decides which kinds it
		/// accepts.
		/// </summary>
		[ComVisible(true), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmployeeIDTypeParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);

		/// <summary>
		/// Returns the newly appended element as an interface pointer, so the caller can fill it
		/// in.
		/// </summary>
		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmployeeIDTypeParams Add();

		/// <summary>
		/// The collections have no FromXML methods, so their XML methods start at DispId 3 rather
		/// than 1. Late-bound numbers cannot be reused between elements and collections.
		/// </summary>
		[ComVisible(true), DispId(3)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

	}
	/// <summary>
	/// A collection of full employee names parameters
	/// </summary>
	[ComImport]
	[Guid("38F29B3B-0440-4538-B06A-4C61A34B4A94")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[DefaultMember("Item")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmployeeFullNamesParamsCollection : System.Collections.IEnumerable
	{

		/// <summary>
		/// Works the same way as the enumerator on the other collections: DispId -4, wrapped by
		/// EnumeratorToEnumVariantMarshaler.
		/// </summary>
		[ComVisible(true), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		new System.Collections.IEnumerator  GetEnumerator();

		/// <summary>
		/// Default indexed member through DispId 0, with the index passed as a VARIANT.
		/// </summary>
		[ComVisible(true), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmployeeFullNamesParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);

		/// <summary>
		/// Appends a new EmployeeFullNamesParams element and returns it.
		/// </summary>
		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmployeeFullNamesParams Add();

		[ComVisible(true), DispId(3)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

	}
	/// <summary>
	/// Email group service object
	/// </summary>
	[ComImport]
	[Guid("CC2D0658-2F5C-4844-8D53-BAE24D183F0A")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmailGroupsService
	{

		/// <summary>
		/// The enum crosses as a 32-bit integer (I4). The result is a late-bound IDispatch object
		/// that the caller must cast to the interface matching the requested value.
		/// </summary>
		[ComVisible(true), DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetDataInterface([MarshalAs(UnmanagedType.I4), In] EmailGroupsServiceDataInterfaces enumMSDI);

		/// <summary>
		/// Like GetDataInterface, but the component builds the object from XML in the named file.
		/// The result is still a plain IDispatch object.
		/// </summary>
		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetDataInterfaceFromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		/// <summary>
		/// Same as the file variant, with the XML passed directly as a BSTR.
		/// </summary>
		[ComVisible(true), DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object GetDataInterfaceFromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXMLString);

		/// <summary>
		/// Takes a parameters object as the key and returns the matching full EmailGroup data
		/// object.
		/// </summary>
		[ComVisible(true), DispId(10)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmailGroup Get([MarshalAs(UnmanagedType.Interface), In] EmailGroupParams pIEmailGroupParams);

		/// <summary>
		/// Takes a filled EmailGroup and returns an EmailGroupParams object, which can later be
		/// passed to Get or Delete.
		/// </summary>
		[ComVisible(true), DispId(11)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmailGroupParams Add([MarshalAs(UnmanagedType.Interface), In] EmailGroup pIEmailGroup);

		/// <summary>
		/// Unlike Delete, this receives the full data object, not the parameters key.
		/// </summary>
		[ComVisible(true), DispId(12)]
		void Update([MarshalAs(UnmanagedType.Interface), In] EmailGroup pIEmailGroup);

		/// <summary>
		/// Only the identifying parameters are needed, not the full EmailGroup.
		/// </summary>
		[ComVisible(true), DispId(13)]
		void Delete([MarshalAs(UnmanagedType.Interface), In] EmailGroupParams pIEmailGroupParams);

		/// <summary>
		/// Each element of the returned collection is an EmailGroupParams object, which can be fed
		/// back into Get.
		/// </summary>
		[ComVisible(true), DispId(14)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmailGroupParamsCollection GetList();

	}
	/// <summary>
	/// Email group data object
	/// </summary>
	[ComImport]
	[Guid("468DC5B5-F6EB-46BD-A511-8818D11E6DF5")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmailGroup
	{

		/// <summary>
		/// The EmailGroup data object uses the same XML DispIds 1 to 5 as the other data
		/// interfaces.
		/// </summary>
		[ComVisible(true), DispId(1)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		[ComVisible(true), DispId(4)]
		void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(5)]
		void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);

	}
	/// <summary>
	/// An object that contains parameters that identify an email group
	/// </summary>
	[ComImport]
	[Guid("0A162B16-C61C-4CD0-9B67-3D91BAD66585")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmailGroupParams
	{

		/// <summary>
		/// These are the parameters that Get and Delete take and that Add and GetList return. They
		/// can also be serialized to and loaded from XML.
		/// </summary>
		[ComVisible(true), DispId(1)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		[ComVisible(true), DispId(4)]
		void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(5)]
		void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);

	}
	/// <summary>
	/// A collection of email group parameters
	/// </summary>
	[ComImport]
	[Guid("E74D748D-3636-4AF9-9919-2DCACC2B3882")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[DefaultMember("Item")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmailGroupParamsCollection : System.Collections.IEnumerable
	{

		/// <summary>
		/// Standard enumeration entry point (DISPID_NEWENUM), returned as an IEnumerator through
		/// the custom marshaler.
		/// </summary>
		[ComVisible(true), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		new System.Collections.IEnumerator  GetEnumerator();

		/// <summary>
		/// Default member for indexed access, keyed by a VARIANT.
		/// </summary>
		[ComVisible(true), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmailGroupParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);

		/// <summary>
		/// Returns a new, empty EmailGroupParams element appended to the collection.
		/// </summary>
		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		EmailGroupParams Add();

		[ComVisible(true), DispId(3)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

	}
	/// <summary>
	/// the sub-object for the Employee Absences object, which enables you to manage employees absences
	/// </summary>
	[ComImport]
	[Guid("CD47A725-AEA8-4224-93D3-F31848990C42")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmployeeAbsenceInfo
	{

		/// <summary>
		/// This interface has no InterfaceType attribute, so the runtime's default dual binding
		/// applies. The line number crosses as a 32-bit integer (I4).
		/// </summary>
		[ComVisible(true), DispId(3)]
		void SetCurrentLine([MarshalAs(UnmanagedType.I4), In] int LineNum);

		/// <summary>
		/// Declared after SetCurrentLine, so this is the second vtable slot here. In
		/// IEmployeeBranchAssignment the order is reversed.
		/// </summary>
		[ComVisible(true), DispId(4)]
		void Add();

	}
	/// <summary>
	/// the sub-object for the Employee Branch Assignment object
	/// </summary>
	[ComImport]
	[Guid("EC066666-ED29-4B85-BAF8-8058B245EA06")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmployeeBranchAssignment
	{

		/// <summary>
		/// In this interface Add comes first in declaration order and has DispId 1, the reverse of
		/// the absence and education interfaces.
		/// </summary>
		[ComVisible(true), DispId(1)]
		void Add();

		[ComVisible(true), DispId(2)]
		void SetCurrentLine([MarshalAs(UnmanagedType.I4), In] int LineNum);

		/// <summary>
		/// DispId 4 follows DispId 2 directly. Early-bound calls rely on declaration order, so
		/// Delete takes the third vtable slot.
		/// </summary>
		[ComVisible(true), DispId(4)]
		void Delete();

	}
	/// <summary>
	/// the sub-object for the Employee Education Info object
	/// </summary>
	[ComImport]
	[Guid("A5EC07B2-5898-4104-8015-F876A386D231")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IEmployeeEducationInfo
	{

		/// <summary>
		/// Same shape as IEmployeeAbsenceInfo: SetCurrentLine with DispId 3 and an I4 line number,
		/// followed by Add.
		/// </summary>
		[ComVisible(true), DispId(3)]
		void SetCurrentLine([MarshalAs(UnmanagedType.I4), In] int LineNum);

		/// <summary>
		/// Second slot in declaration order, reached late-bound through DispId 4.
		/// </summary>
		[ComVisible(true), DispId(4)]
		void Add();

	}
	/// <summary>
	/// a collection of electronic series objects
	/// </summary>
	[ComImport]
	[Guid("B6F90D8C-7E5B-4EE0-8E60-D536FD4C3665")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[DefaultMember("Item")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IElectronicSeriesCollection : System.Collections.IEnumerable
	{

		/// <summary>
		/// Enumerates ElectronicSeries items through the same DISPID_NEWENUM and marshaler setup as
		/// the other collections.
		/// </summary>
		[ComVisible(true), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		new System.Collections.IEnumerator  GetEnumerator();

		/// <summary>
		/// Default indexed access returning an ElectronicSeries interface pointer.
		/// </summary>
		[ComVisible(true), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		ElectronicSeries Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);

		/// <summary>
		/// Appends a new ElectronicSeries element and returns it.
		/// </summary>
		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		ElectronicSeries Add();

		[ComVisible(true), DispId(3)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

	}
	/// <summary>
	/// Electronic series parameters
	/// </summary>
	[ComImport]
	[Guid("135ACD20-6799-42E5-8ECC-4077CEF72812")]
	[InterfaceType(ComInterfaceType.InterfaceIsDual)]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IElectronicSeriesParams
	{

		/// <summary>
		/// Like the other parameter interfaces, this one supports the full XML round trip with
		/// DispIds 1 to 5.
		/// </summary>
		[ComVisible(true), DispId(1)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		[ComVisible(true), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();

		[ComVisible(true), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();

		[ComVisible(true), DispId(4)]
		void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);

		/// <summary>
		/// The last XML method, loading the object's state from a BSTR holding the XML.
		/// </summary>
		[ComVisible(true), DispId(5)]
		void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);

	}
}
