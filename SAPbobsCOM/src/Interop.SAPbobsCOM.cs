/*
 * Declares .NET wrappers for COM classes that hold BOE lines, portfolios and instructions, plus
 * two service classes that work with them. Every method is extern with InternalCall, so nothing
 * runs in C#: the runtime forwards each call to the COM object created from the class's Guid.
 * Collection classes expose a default Item accessor, Add, an enumerator and XML export, and single
 * objects also load themselves from XML. The services return data objects chosen by an enum value
 * or built from XML, and the instructions service takes and returns those objects to add, update,
 * delete, fetch and list instructions.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	/// <summary>
	/// Collection of BOELineParams. DefaultMember("Item") together with DispId 0 makes Item the COM
	/// default member, so late-bound callers can index it directly. ClassInterface None exposes
	/// only the listed interfaces, and ComImport with this Guid makes `new` create the COM object.
	/// </summary>
	[DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("2FC28FB9-7376-41BE-9CCE-50FCB69D8ECF"), ClassInterface(ClassInterfaceType.None), ComImport]
	public class BOELinesParamsClass : IBOELinesParams, BOELinesParams, IEnumerable
	{
		/// <summary>
		/// DispId -4 is the standard COM id for a collection enumerator. The custom marshaler wraps
		/// the object's IEnumVARIANT as an IEnumerator, which is what lets foreach walk the
		/// collection; FRestricted hides the member from late-bound browsing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public extern virtual IEnumerator GetEnumerator();

		/// <summary>
		/// vtIndex is marshaled as a VARIANT, so the COM object decides which key types and which
		/// index base it accepts; nothing is checked on the managed side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOELineParams Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// The element is created by the COM object and returned, so the caller sets values on the
		/// returned reference instead of constructing one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOELineParams Add();

		/// <summary>
		/// The path crosses as a BSTR, and the file is written by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		/// <summary>
		/// Returns the same content as ToXMLFile, but as a string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		/// <summary>
		/// Returns the schema that the XML from ToXMLString follows.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();
	}

	/// <summary>
	/// Collection of BOEPortfolio objects, with the same default-member, enumeration and creation
	/// rules as BOELinesParamsClass.
	/// </summary>
	[DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("CDF64DE9-D2B8-4180-983C-457ABAA5EFB1"), ClassInterface(ClassInterfaceType.None), ComImport]
	public class BOEPortfoliosClass : IBOEPortfolios, BOEPortfolios, IEnumerable
	{
		/// <summary>
		/// Exposed as IEnumerator through the IEnumVARIANT marshaler, so foreach works on the
		/// collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public extern virtual IEnumerator GetEnumerator();

		/// <summary>
		/// The meaning of the VARIANT index is decided by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOEPortfolio Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Returns a portfolio created inside the collection, for the caller to fill in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOEPortfolio Add();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();
	}

	/// <summary>
	/// Collection of BOELine objects, shaped like the other collections: Item is the default
	/// member, and enumeration goes through DispId -4.
	/// </summary>
	[DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("969FE83E-F0A8-47E9-811E-C8B03F67253A"), ClassInterface(ClassInterfaceType.None), ComImport]
	public class BOELinesClass : IBOELines, BOELines, IEnumerable
	{
		/// <summary>
		/// The marshaler adapts IEnumVARIANT to IEnumerator for foreach.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public extern virtual IEnumerator GetEnumerator();

		/// <summary>
		/// The VARIANT index is passed through to the COM object unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOELine Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Returns a new BOELine created by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOELine Add();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();
	}

	/// <summary>
	/// Service for BOE instructions. It hands out data objects, then takes them back to add,
	/// update, delete or read instructions. It has no DefaultMember and is not enumerable.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, Guid("EC78D9AA-6CA6-427C-9D33-38A4EAD168AB"), ClassInterface(ClassInterfaceType.None)]
	public class BOEInstructionsServiceClass : IBOEInstructionsService, BOEInstructionsService
	{
		/// <summary>
		/// The enum value picks which data object comes back. The result is an untyped IDispatch
		/// object the caller must cast; for example, boeisBOEInstructionParams (value 3) should be
		/// cast to BOEInstructionParams.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public extern virtual object GetDataInterface([In] BOEInstructionsServiceDataInterfaces enumMSDI);

		/// <summary>
		/// Builds the data object from an XML file instead of an enum value; the XML content
		/// decides its type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public extern virtual object GetDataInterfaceFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		/// <summary>
		/// Same as the file variant, but the XML is passed as a string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public extern virtual object GetDataInterfaceFromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

		/// <summary>
		/// Takes a full BOEInstruction and returns a BOEInstructionParams, the same type that
		/// GetBOEInstruction and DeleteBOEInstruction accept.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOEInstructionParams AddBOEInstruction([In][MarshalAs(UnmanagedType.Interface)] BOEInstruction pIBOEInstruction);

		/// <summary>
		/// Takes the whole instruction object and returns nothing, unlike Add, which returns
		/// params.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
		public extern virtual void UpdateBOEInstruction([In][MarshalAs(UnmanagedType.Interface)] BOEInstruction pIBOEInstruction);

		/// <summary>
		/// Identifies the instruction by its params object, not by a full BOEInstruction.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
		public extern virtual void DeleteBOEInstruction([In][MarshalAs(UnmanagedType.Interface)] BOEInstructionParams pIBOEInstructionParams);

		/// <summary>
		/// Takes a params object and returns the full instruction it identifies.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOEInstruction GetBOEInstruction([In][MarshalAs(UnmanagedType.Interface)] BOEInstructionParams pIBOEInstructionParams);

		/// <summary>
		/// Returns a BOEInstructionsParams collection, which is enumerable and indexable through
		/// Item.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOEInstructionsParams GetBOEInstructionList();
	}

	/// <summary>
	/// The values are implicit, starting at 0, and cross to COM as integers. Reordering or
	/// inserting members changes which object BOELinesServiceClass.GetDataInterface returns.
	/// </summary>
	[Guid("7FF84F19-23BE-4E0A-9C67-44779AE184E1")]
	public enum BOELinesServiceDataInterfaces
	{
		/// <summary>
		/// Value 0: the BOELinesParams collection.
		/// </summary>
		boelsBOELinesParams,
		/// <summary>
		/// Value 1: a single BOELineParams.
		/// </summary>
		boelsBOELineParams

	}

	/// <summary>
	/// Implicit values 0 to 3 are passed to BOEInstructionsServiceClass.GetDataInterface, so the
	/// order of members must stay as declared.
	/// </summary>
	[Guid("D5D1B698-A7F3-420C-9ADB-44BDE3BE41BD")]
	public enum BOEInstructionsServiceDataInterfaces
	{
		/// <summary>
		/// Value 0.
		/// </summary>
		boeisBOEInstructions,
		/// <summary>
		/// Value 1.
		/// </summary>
		boeisBOEInstruction,
		/// <summary>
		/// Value 2.
		/// </summary>
		boeisBOEInstructionsParams,
		/// <summary>
		/// Value 3.
		/// </summary>
		boeisBOEInstructionParams

	}

	/// <summary>
	/// A single BOE line. It is not a collection: it has no Item or enumerator. Besides exporting
	/// XML, it can load its own state from XML.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("F6E76C2D-0F98-4358-B0F3-BE632E6CC9F7"), ClassInterface(ClassInterfaceType.None), ComImport]
	public class BOELineClass : IBOELine, BOELine
	{
		/// <summary>
		/// Writes this line's data to the given path.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		/// <summary>
		/// The schema describes the XML that FromXMLFile and FromXMLString read and that
		/// ToXMLString writes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();

		/// <summary>
		/// Loads this object's values from an XML file on the existing instance; it does not return
		/// a new object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public extern virtual void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		/// <summary>
		/// Same as FromXMLFile, but the XML is passed as a string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public extern virtual void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// A single portfolio with the same XML export and import members, and DispIds 1 to 5, as
	/// BOELineClass.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("DFED3449-35B2-4A0A-B789-20EE627AE347"), ClassInterface(ClassInterfaceType.None), ComImport]
	public class BOEPortfolioClass : IBOEPortfolio, BOEPortfolio
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();

		/// <summary>
		/// Loads values into this instance from an XML file.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public extern virtual void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		/// <summary>
		/// Loads values into this instance from an XML string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public extern virtual void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Service for BOE lines. It hands out data objects chosen by BOELinesServiceDataInterfaces, or
	/// built from XML, and reads a line by its params.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("C0E3FD16-7EC1-462F-BF9E-5524665C2E22"), ComImport, ClassInterface(ClassInterfaceType.None)]
	public class BOELinesServiceClass : IBOELinesService, BOELinesService
	{
		/// <summary>
		/// Returns an untyped IDispatch object; for example, boelsBOELineParams (value 1) should be
		/// cast to BOELineParams before it is passed to GetBOELine.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public extern virtual object GetDataInterface([In] BOELinesServiceDataInterfaces enumMSDI);

		/// <summary>
		/// The XML content decides the type of the returned object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public extern virtual object GetDataInterfaceFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public extern virtual object GetDataInterfaceFromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

		/// <summary>
		/// Takes the params object that identifies a line and returns the full BOELine.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOELine GetBOELine([In][MarshalAs(UnmanagedType.Interface)] BOELineParams pIBOELineParams);
	}

	/// <summary>
	/// The params object used to identify a single line. It supports the same XML round-trip
	/// members as BOELineClass.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("F0070DD3-7081-46DD-A17E-0DCAF223D213"), ClassInterface(ClassInterfaceType.None), ComImport]
	public class BOELineParamsClass : IBOELineParams, BOELineParams
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();

		/// <summary>
		/// Loads the identifying values from an XML file.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public extern virtual void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public extern virtual void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// The params object for a single portfolio, with the same XML round-trip members as the other
	/// single objects.
	/// </summary>
	[Guid("5016BA26-6D6D-47B7-9B13-558EC0B1B916"), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class BOEPortfolioParamsClass : IBOEPortfolioParams, BOEPortfolioParams
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();

		/// <summary>
		/// Loads values into this instance from an XML file.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public extern virtual void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public extern virtual void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Collection of BOEPortfolioParams. Item is the default member, and DispId -4 enumeration
	/// works as in the other collections.
	/// </summary>
	[ComImport, Guid("2760F015-04C7-40D5-88DD-499BFD8B6CD1"), ClassInterface(ClassInterfaceType.None), DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class BOEPortfoliosParamsClass : IBOEPortfoliosParams, BOEPortfoliosParams, IEnumerable
	{
		/// <summary>
		/// The IEnumVARIANT marshaler lets foreach walk the collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public extern virtual IEnumerator GetEnumerator();

		/// <summary>
		/// The VARIANT index is interpreted by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOEPortfolioParams Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Returns a new params element created by the COM object, for the caller to fill in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public extern virtual BOEPortfolioParams Add();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public extern virtual void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string ToXMLString();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public extern virtual string GetXMLSchema();
	}
}
