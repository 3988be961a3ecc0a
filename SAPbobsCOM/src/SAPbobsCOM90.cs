/*
 * Declares .NET wrappers for a set of COM classes and two enums, so managed code can create these
 * objects with new and call them like ordinary classes. Each class is marked ComImport with a
 * Guid, so constructing it asks COM to create the object registered under that class identifier.
 * Every extern member has no managed body; the runtime forwards the call to that COM object.
 * Strings cross as BSTRs and dates as COM dates, and each DispId ties a member to its dispatch
 * identifier for late-bound callers. Several classes pair an int position passed to SetCurrentLine
 * with Add and Delete, and JournalEntriesClass reaches its line rows through the Lines property.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	/// <summary>
	/// XML Serialization of Item Prices object
	/// </summary>
	[ComImport, Guid("F365A183-398E-46EB-B52C-54318F2DD9FA"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class ItemPriceParamsClass : IItemPriceParams, ItemPriceParams
	{
		/// <summary>
		/// The file name is marshaled in one direction only, as a BSTR, so the caller's string is
		/// never changed; the COM object decides where and how the XML is written.
		/// </summary>
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// The marshaler turns the BSTR the COM object returns into a managed string. Because the
		/// method has no PreserveSig, a failing HRESULT arrives as an exception instead of a return
		/// value.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
		/// <summary>
		/// Returns the schema text as a managed string, converted from the returned BSTR in the
		/// same way as ToXMLString.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
		/// <summary>
		/// Returns nothing, so the caller can only see a failed load as an exception raised from
		/// the COM call's HRESULT.
		/// </summary>
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// Takes the XML itself rather than a path; it pairs with ToXMLString for a round trip held
		/// in memory.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// XML Serialization of Item Return Prices object
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("6FD8999B-6ABB-420E-AC7E-887E77EB15B2"), ClassInterface(ClassInterfaceType.None)]
	public class ItemPriceReturnParamsClass : IItemPriceReturnParams, ItemPriceReturnParams
	{
		/// <summary>
		/// Same five members and DispIds 1 to 5 as ItemPriceParamsClass. The different order of the
		/// attributes on some members has no effect on how they bind.
		/// </summary>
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
		/// <summary>
		/// Because the XML string is marked In, it is copied to the COM side and never written
		/// back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// XML Serialization of "item_Properties" object.
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("91CC17DA-3F2C-464A-8060-8338ADD207DA"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class ItemPropertiesClass : IItemProperties, ItemProperties
	{
		/// <summary>
		/// Writes to the named file. Unlike SaveXML, the argument is passed by value.
		/// </summary>
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// Marked In and Out and passed by ref, so the caller's string goes to COM and the variable
		/// then holds whatever value the call leaves in it. A read-only value cannot be passed
		/// here.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([MarshalAs(UnmanagedType.BStr), Out, In] ref string pbstrFileName);
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();
		/// <summary>
		/// The dispatch ids in this class run 1, 2, 3, 6, 8. Gaps are allowed, but each id must
		/// match the COM type's own id, or late-bound calls reach the wrong member.
		/// </summary>
		[DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([In] int lGroupCode);
		/// <summary>
		/// The int is the value the COM object hands back, not an HRESULT. A failing HRESULT is
		/// raised as an exception instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
		public virtual extern int Update();
	}

	/// <summary>
	/// The enum crosses to COM as its integer value, so renumbering a member changes what the COM
	/// side receives.
	/// </summary>
	[Guid("3B3F613B-86F2-488D-99EC-59AC78350D83")]
	public enum ItemTypeEnum
	{
		/// <summary>
		/// The values are set explicitly as 0 to 3. For example, itTravel is sent as 2.
		/// </summary>
		itItems = 0,
		itLabor = 1,
		itTravel = 2,
		itFixedAssets = 3,
	}

	///<summary>
	/// Item unit of measurement metadata
	///</summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("310B8018-0F83-4358-B4A4-1FE724E858C9")]
	public class ItemUnitOfMeasurementsClass : IItemUnitOfMeasurements, ItemUnitOfMeasurements
	{
		/// <summary>
		/// LineNum is an int passed by value, so it goes in only, whether or not it is marked In.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete();
	}
	
	/// <summary>
	///Item UoM package metadata
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("E4D0D6AB-FE0D-40B6-8F25-1B2BF01267CA")]
	public class ItemUoMPackagesClass : IItemUoMPackages, ItemUoMPackages
	{
		/// <summary>
		/// The DispIds 3, 4 and 5 repeat those of ItemUnitOfMeasurementsClass. Dispatch ids only
		/// need to be unique within one COM type.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete();
	}

	[Guid("0DE7FA96-EF04-4108-8D30-AA0337D7C593")]
	public enum ItemUoMTypeEnum
	{
		/// <summary>
		/// Explicit values 0 to 2. For example, iutInventory is sent to COM as 2.
		/// </summary>
		iutPurchasing = 0,
		iutSales = 1,
		iutInventory = 2,
	}

	/// <summary>
	/// Item Warehouse Information metadata
	/// </summary>
	[ComImport, Guid("494EAB50-0ED0-4773-8BCF-9F769A80B6BC"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class ItemWarehouseInfoClass : IItemWarehouseInfo, ItemWarehouseInfo
	{
		/// <summary>
		/// Here Add has DispId 1 and Delete has 61, unlike the 3, 4, 5 pattern of the UoM classes,
		/// so these ids cannot be copied between classes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public virtual extern void Add();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(61)]
		public virtual extern void Delete();
	}
	/// <summary>
	/// Item Attribute Group metadata
	/// </summary>
	[ComImport, Guid("32C536C9-4910-4EE0-AF66-16B985FE5B81"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class ItemsAttributeGroupsClass : IItemsAttributeGroups, ItemsAttributeGroups
	{
		/// <summary>
		/// This class uses ids 66 to 68 for the same trio of line members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(66)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(67)]
		public virtual extern void Add();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(68)]
		public virtual extern void Delete();
	}

	/// <summary>
	/// Items object
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("210393EC-DEF3-4E55-965C-C2891393A73C")]
	public class ItemsClass : IItems, Items
	{
		/// <summary>
		/// Add, Update, Remove, Cancel and Close return an int produced by the COM object.
		/// Exceptions carry failing HRESULTs, so a non-exceptional return still needs its int
		/// checked by the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		public virtual extern int Add();
		/// <summary>
		/// ItemCode is a key given as a string, and the method returns a bool rather than throwing
		/// for a plain result. A by-value string without attributes is still sent in only.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([MarshalAs(UnmanagedType.BStr)] string ItemCode);
		/// <summary>
		/// The same ref-and-copy-back marshaling as ItemPropertiesClass.SaveXML applies: the
		/// variable may be replaced after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(39)]
		public virtual extern void SaveXML([MarshalAs(UnmanagedType.BStr), Out, In] ref string FileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(40)]
		public virtual extern int Update();
		[DispId(46), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Remove();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(47)]
		public virtual extern int Cancel();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(48)]
		public virtual extern int Close();
		[DispId(133), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();
		/// <summary>
		/// Takes the file name by value with In, so it is never written back, in contrast to
		/// SaveXML just above.
		/// </summary>
		[DispId(134), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
		/// <summary>
		/// Takes one BSTR argument and returns the COM object's int result, as Update does.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(209)]
		public virtual extern int UpdateFromXML([In, MarshalAs(UnmanagedType.BStr)] string FileName);
	}

	/// <summary>
	/// Items Depreciation Parameters metadata
	/// </summary>
	[ComImport, Guid("000B5953-CF3C-491C-8291-3456F89A57D6"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class ItemsDepreciationParametersClass : IItemsDepreciationParameters, ItemsDepreciationParameters
	{
		/// <summary>
		/// Exposes SetCurrentLine (DispId 9) and Add (DispId 11) only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
		public virtual extern void Add();
	}

	/// <summary>
	/// COM wrapper with the same int-position SetCurrentLine, Add and Delete members, here on
	/// DispIds 10 to 12.
	/// </summary>
	[ComImport, Guid("895099B1-ACB8-4E90-8D87-4B95E26B356C"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class ItemsDistributionRulesClass : IItemsDistributionRules, ItemsDistributionRules
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
		public virtual extern void Add();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
		public virtual extern void Delete();
	}

	/// <summary>
	/// COM wrapper exposing SetCurrentLine on DispId 7 and Add on DispId 9.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("23AFB0AA-79DD-4F42-BD3E-530A8C8BBD27"), ClassInterface(ClassInterfaceType.None)]
	public class ItemsPeriodControlsClass : IItemsPeriodControls, ItemsPeriodControls
	{
		[DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
		public virtual extern void Add();
	}

	/// <summary>
	/// COM wrapper whose SetCurrentLine, Add and Delete use DispIds 7 to 9.
	/// </summary>
	[Guid("807FF2AC-B21B-4B0F-80B6-66BD0BBDACBE"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
	public class ItemsProjectsClass : IItemsProjects, ItemsProjects
	{
		[DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
		[DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete();
	}

	/// <summary>
	/// Item Preferred Vendors metadata
	/// </summary>
	[ComImport, Guid("03826AF0-3BF7-4C97-B1F1-D5B2CCE19621"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class Items_PreferredVendorsClass : IItems_PreferredVendors, Items_PreferredVendors
	{
		/// <summary>
		/// The same three line members as the UoM classes, on DispIds 3 to 5.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void SetCurrentLine(int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern void Add();
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete();
	}

	/// <summary>
	/// Item Prices metadata
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), Guid("5C63DF2C-6C18-4447-A9BB-B6277EF0DAF2"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class Items_PricesClass : IItems_Prices, Items_Prices
	{
		/// <summary>
		/// The only member declared here is the int-position SetCurrentLine.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNum);
	}

	/// <summary>
	/// Journal Entry object
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("6E3987D0-11D5-4A95-B5B7-E5BCFE88E060"), ClassInterface(ClassInterfaceType.None)]
	public class JournalEntriesClass : IJournalEntries, JournalEntries
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern int Add();
		/// <summary>
		/// Unlike Items.GetByKey, the key is an int, passed by value.
		/// </summary>
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey(int JdtNum);
		[DispId(16), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([MarshalAs(UnmanagedType.BStr), In, Out] ref string FileName);
		[DispId(17), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Update();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(18)]
		public virtual extern int Remove();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(19)]
		public virtual extern int Cancel();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
		public virtual extern int Close();
		/// <summary>
		/// The In attribute on a by-value int marshals no differently from the bare int used by the
		/// other SetCurrentLine members.
		/// </summary>
		[DispId(26), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine([In] int LineNum);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetAsXML();
		[DispId(31), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
		/// <summary>
		/// One DispId serves both accessors. The managed DateTime is converted to and from a COM
		/// date on each get and set.
		/// </summary>
		[DispId(1)]
		public virtual extern DateTime TaxDate { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// Read-only; the getter returns the COM object as a JournalEntries_Lines interface.
		/// JournalEntries_LinesClass declares the members that act on that interface.
		/// </summary>
		[DispId(2)]
		public virtual extern JournalEntries_Lines Lines { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
	}

	/// <summary>
	/// JournalEntries_Lines object
	/// </summary>
	[ComImport, Guid("70BFE200-77E9-4D02-B0E6-49800F3E9AD2"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class JournalEntries_LinesClass : IJournalEntries_Lines, JournalEntries_Lines
	{
		/// <summary>
		/// Takes the int position of the line that the Add member and the property accessors below
		/// act with.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void SetCurrentLine(int LineNum);
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
		/// <summary>
		/// Each string property here marshals its getter's result and its setter's value as BSTRs,
		/// through separate extern accessors.
		/// </summary>
		[DispId(1)]
		public virtual extern string AccountCode { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(2)]
		public virtual extern string ContraAccount { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		/// <summary>
		/// Credit and Debit cross as doubles with no marshaling attribute, because double maps
		/// directly to the COM 8-byte floating type.
		/// </summary>
		[DispId(5)]
		public virtual extern double Credit { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		[DispId(6)]
		public virtual extern double Debit { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// DueDate, ReferenceDate1 and TaxDate convert between DateTime and a COM date in both
		/// directions.
		/// </summary>
		[DispId(7)]
		public virtual extern DateTime DueDate { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		[DispId(8)]
		public virtual extern DateTime ReferenceDate1 { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// ShortName is a BSTR property like AccountCode and ContraAccount. DispIds 3 and 4 belong
		/// to the methods, so the properties use 1, 2 and then 5 to 10.
		/// </summary>
		[DispId(9)]
		public virtual extern string ShortName { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		/// <summary>
		/// This TaxDate is a separate member of the line type with its own DispId 10. It is
		/// distinct from JournalEntriesClass.TaxDate (DispId 1).
		/// </summary>
		[DispId(10)]
		public virtual extern DateTime TaxDate { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
	}

	/// <summary>
	/// Journal Entry Document Type XML Serialization
	/// </summary>		
	[ComImport, Guid("431269A1-6E83-4195-A446-19D355C7E6A0"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class JournalEntryDocumentTypeClass : IJournalEntryDocumentType, JournalEntryDocumentType
	{
		/// <summary>
		/// The same five-member XML contract as ItemPriceParamsClass, with DispIds 1 to 5 in the
		/// same order.
		/// </summary>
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
		/// <summary>
		/// Loads from XML text marked In only. A rejected document shows up only as an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	/// <summary>
	/// Journal Entry Document Type Parameters XML Serialization
	/// </summary>
	[ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("8490CA7E-FCC5-422B-8359-BC2B74FDCD44")]
	public class JournalEntryDocumentTypeParamsClass : IJournalEntryDocumentTypeParams, JournalEntryDocumentTypeParams
	{
		/// <summary>
		/// Again, the ToXMLFile, ToXMLString, GetXMLSchema, FromXMLFile and FromXMLString members
		/// use DispIds 1 to 5.
		/// </summary>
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
		/// <summary>
		/// The FromXMLString here mirrors JournalEntryDocumentTypeClass: the input goes in only,
		/// and it returns void.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}
}
