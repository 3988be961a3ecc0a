/*
 * Declares managed wrappers that let .NET code reach COM objects: enums whose values cross the
 * boundary as plain integers, and ComImport classes whose extern members have no managed body, so
 * the runtime forwards each call to the underlying COM object. A caller creates one of these
 * classes with new, which makes the runtime instantiate the COM class named by its Guid, then
 * calls members through the class or through either of the interfaces it lists. The two collection
 * classes return element wrappers from Item and Add and expose a COM enumerator, so foreach can
 * walk them. Data moves in and out as BSTR strings, file names and integer keys. No class declares
 * a field, so all per-object state lives on the COM side.
 */
namespace SAPbobsCOM
{
	/// <summary>
	/// The Guid links this enum to its type-library entry. Only the first member has an explicit
	/// value and the rest count up from it, so arlsdiActivityRecipientListParams is 1,
	/// arlsdiActivityRecipient is 0 + 3 = 3 and arlsdiActivityRecipientCollection is 4.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("D7E1CAD7-DECA-4436-A174-75F253D869D9")]
	public enum ActivityRecipientListsServiceDataInterfaces
	{
		arlsdiActivityRecipientList = 0,
		/// <summary>
		/// These members get their numbers from their position, so inserting a member above one of
		/// them or reordering them changes the integers sent to COM for every member after that
		/// point.
		/// </summary>
		arlsdiActivityRecipientListParams,
		arlsdiActivityRecipientListParamsCollection,
		arlsdiActivityRecipient,
		arlsdiActivityRecipientCollection
	}

	/// <summary>
	/// ComImport and the Guid make new ActivityStatusClass() ask the runtime to create the COM
	/// class with that identifier, and FCanCreate marks it as creatable. ClassInterfaceType.None
	/// stops the runtime from generating a class interface, so callers use the listed interfaces,
	/// and both of them reach the same COM object.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("07B255E1-6AF8-4615-BAC4-D258D316BF1B")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class ActivityStatusClass : global::SAPbobsCOM.IActivityStatus, global::SAPbobsCOM.ActivityStatus
	{
		/// <summary>
		/// DispId is the dispatch number that late-bound callers use for this member, and it has to
		/// match the COM type's own numbering, which here runs 4, 5, 6, 7, 10, 11. No member sets
		/// PreserveSig, so a failing HRESULT raises an exception, and the int returned here is the
		/// COM method's result value passed through unchanged.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Add();

		/// <summary>
		/// ActivityID is an In-only int that is copied to COM by value. The bool result comes from
		/// the COM method and has no managed logic around it.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([global::System.Runtime.InteropServices.In] int ActivityID);

		/// <summary>
		/// FileName is a ref BSTR marked In and Out. The caller's string goes to COM, and whatever
		/// the method writes back replaces the caller's variable when the call returns. Pass a
		/// variable that may safely change, not one whose value is needed afterwards.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(6)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.In] ref string FileName);

		/// <summary>
		/// Update returns the COM method's int directly. The wrapper does not check or translate
		/// it, so any meaning attached to particular values belongs to the caller.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(7)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Update();

		/// <summary>
		/// The BSTR returned by COM is copied into a new managed string and then freed by the
		/// marshaler, so the caller owns only the managed copy.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(10)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetAsXML();

		/// <summary>
		/// Unlike SaveXML, FileName here is In only, so the caller's variable never changes. A null
		/// string is sent as a null BSTR.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(11)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string FileName);
	}

	/// <summary>
	/// This class follows the same creatable COM-import pattern as ActivityStatusClass but has its
	/// own Guid and interfaces. Its members are Add, Update, GetByKey, SaveXML, GetAsXML and
	/// SaveToFile, with dispatch numbers that start at 3.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("094BA05B-B730-4D86-8BCF-91F788C16057")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class ActivityTypesClass : global::SAPbobsCOM.IActivityTypes, global::SAPbobsCOM.ActivityTypes
	{
		/// <summary>
		/// Add is DispId 3 here but DispId 4 on ActivityStatusClass. Dispatch numbers belong to
		/// each COM type, so a shared member name says nothing about a shared ID.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Add();

		/// <summary>
		/// Update is DispId 4 and takes no arguments. Its int result comes back unchanged from COM.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Update();

		/// <summary>
		/// lID is passed by value as an In int. DispId 6 follows Update's 4, so the numbering here
		/// is not contiguous either.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(6)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([global::System.Runtime.InteropServices.In] int lID);

		/// <summary>
		/// SaveXML has the same in-out BSTR contract as the one on ActivityStatusClass, so the
		/// variable passed by ref may hold a different string after the call.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(7)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.In] ref string FileName);

		/// <summary>
		/// DispIds 10 and 11 happen to equal those of ActivityStatusClass's GetAsXML and
		/// SaveToFile. Each class's numbers still have to agree with its own COM type, not with the
		/// other class.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(10)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetAsXML();

		/// <summary>
		/// SaveToFile takes an In-only BSTR and returns nothing, so a failure can reach the caller
		/// only as an exception from the COM call.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(11)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string FileName);
	}

	/// <summary>
	/// AdditionalExpensesClass is the only class here that declares Remove and Close alongside Add
	/// and Update. All four return the COM method's int without managed processing.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("F68150E3-371A-4D4F-990C-16CDFF1A04FA")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AdditionalExpensesClass : global::SAPbobsCOM.IAdditionalExpenses, global::SAPbobsCOM.AdditionalExpenses
	{
		/// <summary>
		/// The DispIds run 1 to 5 for Add, SaveXML, Update, Remove and GetByKey, then jump to 8, 22
		/// and 23. Keep each attribute with its own method when moving members, because late
		/// binding matches on the number.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Add();

		/// <summary>
		/// This SaveXML is DispId 2 and has the same ref In/Out BSTR contract as the ones above, so
		/// the caller's variable can be overwritten.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SaveXML([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.In] ref string FileName);

		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Update();

		/// <summary>
		/// Remove takes no key argument and the class holds no managed state, so whatever it acts
		/// on is decided inside the COM object at the time of the call.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Remove();

		/// <summary>
		/// ExpnsCode travels as an In int, and the bool returned comes from COM unchanged.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern bool GetByKey([global::System.Runtime.InteropServices.In] int ExpnsCode);

		/// <summary>
		/// Close takes no arguments and returns an int, like Add, Update and Remove. As with those
		/// methods, a failing HRESULT becomes an exception instead of a return value.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(8)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern int Close();

		/// <summary>
		/// DispIds 22 and 23 continue the non-contiguous numbering. Giving either member a
		/// different number would make late-bound calls reach a different COM member or none at
		/// all.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(22)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetAsXML();

		[global::System.Runtime.InteropServices.DispId(23)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void SaveToFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string FileName);
	}

	/// <summary>
	/// AdminInfoClass and five later classes (AdvancedGLAccountParamsClass,
	/// AdvancedGLAccountReturnParamsClass, AlertManagementClass, AlertManagementDocumentClass,
	/// AlertManagementParamsClass) declare the same five members at DispIds 1 to 5 and nothing
	/// else. Only their Guids and interfaces set them apart.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("16521FC3-2B92-47B4-89E1-3145EE333649")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AdminInfoClass : global::SAPbobsCOM.IAdminInfo, global::SAPbobsCOM.AdminInfo
	{
		/// <summary>
		/// bstrFileName is an In-only BSTR and the method returns void. The caller sees only the
		/// effects of the COM method or an exception if it fails.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		/// <summary>
		/// The returned BSTR is copied into a managed string. The method takes no input, so its
		/// result depends only on the COM object's current state.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		/// <summary>
		/// GetXMLSchema also takes no input, and its BSTR result is converted to a managed string
		/// in the same way as ToXMLString's.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();

		/// <summary>
		/// FromXMLFile and FromXMLString both take In-only BSTRs and return nothing. Their only
		/// observable results are changes to the COM object's state or an exception.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrXML);
	}

	/// <summary>
	/// This class has the same five members and DispIds as AdminInfoClass, but a different Guid, so
	/// new creates a different COM class.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("F365A183-398E-46EB-B52C-54318F2DDAEC")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AdvancedGLAccountParamsClass : global::SAPbobsCOM.IAdvancedGLAccountParams, global::SAPbobsCOM.AdvancedGLAccountParams
	{
		/// <summary>
		/// ToXMLFile is DispId 1 with an In-only BSTR path, the same signature as on
		/// AdminInfoClass.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();

		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrXML);
	}

	/// <summary>
	/// The member list and DispIds match AdvancedGLAccountParamsClass exactly. The two classes
	/// differ only in their Guids and the interfaces they implement.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("6FD8999B-6ABB-420E-AC7E-54318F2DDAED")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AdvancedGLAccountReturnParamsClass : global::SAPbobsCOM.IAdvancedGLAccountReturnParams, global::SAPbobsCOM.AdvancedGLAccountReturnParams
	{
		[global::System.Runtime.InteropServices.DispId(1)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();

		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		/// <summary>
		/// FromXMLString takes its XML as an In-only BSTR, and nothing is written back to the
		/// caller's string.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrXML);
	}

	/// <summary>
	/// This class has the same five-member shape as AdminInfoClass. Its Guid decides which COM
	/// class new creates.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("B52CCF14-E084-48A9-AE48-2E1B38CAD704")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AlertManagementClass : global::SAPbobsCOM.IAlertManagement, global::SAPbobsCOM.AlertManagement
	{
		[global::System.Runtime.InteropServices.DispId(1)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();

		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		/// <summary>
		/// FromXMLString is DispId 5, like the matching member on every class with this shape.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrXML);
	}

	/// <summary>
	/// AlertManagementDocumentsClass returns elements typed as the AlertManagementDocument
	/// interface, which this class also implements, so a wrapper created here and one returned by
	/// that collection can be used through the same interface.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("2FA0FB01-DCC0-436C-8677-44654831D6E6")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AlertManagementDocumentClass : global::SAPbobsCOM.IAlertManagementDocument, global::SAPbobsCOM.AlertManagementDocument
	{
		[global::System.Runtime.InteropServices.DispId(1)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();

		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		/// <summary>
		/// Unlike the collection below, this element class has FromXMLFile and FromXMLString, so
		/// XML can be loaded into a single element.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrXML);
	}

	/// <summary>
	/// Every member has an explicit value from 0 to 16, so the integer sent to COM is the literal
	/// written here. For example, atd_Orders sends 5. Reordering these lines changes nothing, but
	/// editing any number changes what COM receives.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("CB2F391B-3CC9-4379-B747-0D7B331A0E72")]
	public enum AlertManagementDocumentEnum
	{
		/// <summary>
		/// atd_NOB is 0, which is also default(AlertManagementDocumentEnum), so an enum field or
		/// variable of this type that was never assigned reads as atd_NOB.
		/// </summary>
		atd_NOB = 0,
		atd_Invoices = 1,
		atd_RevertInvoice = 2,
		atd_DeliveryNotes = 3,
		atd_Returns = 4,
		atd_Orders = 5,
		atd_PurchaseInvoices = 6,
		atd_PurchaseDeliveryNotes = 7,
		atd_PurchaseOrders = 8,
		atd_Quotations = 9,
		atd_IncomingPayments = 10,
		atd_JournalEntries = 11,
		atd_OutgoingPayments = 12,
		atd_ChecksForPayment = 13,
		atd_CorrectionInvoice = 14,
		atd_DownPaymentIncoming = 15,
		/// <summary>
		/// The highest defined value is 16. Casting an int outside 0 to 16 to this type still
		/// compiles and is passed to COM as that raw number.
		/// </summary>
		atd_DownPaymentOutgoing = 16
	}

	/// <summary>
	/// DefaultMember("Item") makes Item the default member, so default-member and late-bound
	/// indexed calls reach Item at DispId 0. Implementing IEnumerable lets C# foreach use
	/// GetEnumerator.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Reflection.DefaultMember("Item")]
	[global::System.Runtime.InteropServices.Guid("453C97AF-4491-4776-A6BA-52F8739A96D9")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AlertManagementDocumentsClass : global::SAPbobsCOM.IAlertManagementDocuments, global::SAPbobsCOM.AlertManagementDocuments, global::System.Collections.IEnumerable
	{
		/// <summary>
		/// DispId -4 is the standard dispatch ID for a new enumerator. The custom marshaler wraps
		/// the IEnumVARIANT returned by COM in an IEnumerator, which is how foreach walks the
		/// collection. FRestricted hides the member from type-library browsers.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(-4)]
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern global::System.Collections.IEnumerator GetEnumerator();

		/// <summary>
		/// vtIndex is marshaled as a VARIANT (UnmanagedType.Struct on object), so a boxed int or a
		/// string goes to COM as the matching VARIANT type. Which index values the COM side accepts
		/// is decided there, and a failure comes back as an exception.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(0)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::SAPbobsCOM.AlertManagementDocument Item([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Add takes no arguments and returns an AlertManagementDocument interface pointer wrapped
		/// for managed use. There is no overload that takes an element, so callers work with the
		/// returned object.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::SAPbobsCOM.AlertManagementDocument Add();

		/// <summary>
		/// The collection has ToXMLFile, ToXMLString and GetXMLSchema at DispIds 3 to 5, but unlike
		/// its element class it declares no FromXMLFile or FromXMLString.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		/// <summary>
		/// GetXMLSchema is DispId 5 here, not 3 as on the element class, so the numbers cannot be
		/// copied from one class to another.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	}

	/// <summary>
	/// The explicit values are 0 to 4, and atfi_Minutes is the default, so an unassigned frequency
	/// reads as minutes rather than as an unset marker.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("112076B2-839C-4A2D-93D1-8973D1E63889")]
	public enum AlertManagementFrequencyType
	{
		atfi_Minutes = 0,
		atfi_Hours = 1,
		atfi_Days = 2,
		atfi_Weeks = 3,
		atfi_Monthly = 4
	}

	/// <summary>
	/// This class is the element type returned by AlertManagementParamsCollectionClass below. It
	/// has the full five-member XML shape, including the From members that the collection lacks.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.Guid("6D6214D8-5ABD-4DAD-9F9C-E2F69EFEBA8D")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AlertManagementParamsClass : global::SAPbobsCOM.IAlertManagementParams, global::SAPbobsCOM.AlertManagementParams
	{
		[global::System.Runtime.InteropServices.DispId(1)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();

		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrXML);
	}

	/// <summary>
	/// This collection has the same shape as AlertManagementDocumentsClass: Item is the default
	/// member at DispId 0, the enumerator is at -4, and Add and the three XML members are at
	/// DispIds 2 to 5.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Reflection.DefaultMember("Item")]
	[global::System.Runtime.InteropServices.Guid("7DB5BDE8-AC90-4159-8B34-33A41A886FCE")]
	[global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AlertManagementParamsCollectionClass : global::SAPbobsCOM.IAlertManagementParamsCollection, global::SAPbobsCOM.AlertManagementParamsCollection, global::System.Collections.IEnumerable
	{
		/// <summary>
		/// The same custom marshaler turns the COM IEnumVARIANT into an IEnumerator, so foreach
		/// over this collection yields the objects COM enumerates.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(-4)]
		[global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern global::System.Collections.IEnumerator GetEnumerator();

		/// <summary>
		/// Item returns the AlertManagementParams interface, not the class, and its VARIANT index
		/// follows the same rules as AlertManagementDocumentsClass.Item.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(0)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::SAPbobsCOM.AlertManagementParams Item([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Add has no parameters and returns an interface wrapper, the same pattern as the document
		/// collection.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(2)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern global::SAPbobsCOM.AlertManagementParams Add();

		[global::System.Runtime.InteropServices.DispId(3)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string bstrFileName);

		[global::System.Runtime.InteropServices.DispId(4)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();

		/// <summary>
		/// GetXMLSchema is DispId 5, matching the document collection. Its BSTR result is copied
		/// into a managed string.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(5)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	}

	/// <summary>
	/// The explicit values are 0 to 2. atp_Low is 0 and therefore
	/// default(AlertManagementPriorityEnum), so an unassigned priority is sent as atp_Low, not
	/// atp_Normal.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("67693F9D-3E8B-4209-BE3C-38BA19349C66")]
	public enum AlertManagementPriorityEnum
	{
		atp_Low = 0,
		atp_Normal = 1,
		atp_High = 2
	}
}
