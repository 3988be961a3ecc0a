// The interop's ComImport coclass for the one DI API object the plug-in creates itself (New SAPbobsCOM.Company,
// through the CoClass attribute on interface Company in SAPbobsCOM.Called.cs, where its interfaces are).
// Interop only; the DI API stand-in has a plain class of the same name instead.
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	/// <summary>
	/// Declared ComImport with a GUID, so new CompanyClass(), or new Company() through the CoClass
	/// on that interface, makes the runtime create the registered COM class with this GUID; the
	/// class has no managed bodies, and every member is extern with InternalCall and is carried out
	/// by that COM object.
	/// </summary>
	[ComImport, Guid("77CD930C-48D4-5382-A73F-3DC9720717B6")]
	public class CompanyClass : ICompany, Company
	{
		/// <summary>
		/// Every member is virtual extern and must keep the same name, types and MarshalAs
		/// attributes as in ICompany, since CompanyClass implements that interface and, through
		/// Company, is what callers get.
		/// </summary>
		public virtual extern bool Connected { [MethodImpl(MethodImplOptions.InternalCall)] get; }
		/// <summary>
		/// The result comes back as an IDispatch pointer typed object, so a caller has to cast it
		/// to the interface that fits the BoObjectTypes value it asked for, such as Documents or
		/// Payments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		public virtual extern object GetBusinessObject(BoObjectTypes Object);
		/// <summary>
		/// Unlike GetBusinessObject, this returns a typed interface pointer, so no cast is needed
		/// to reach the CompanyService members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CompanyService GetCompanyService();
		/// <summary>
		/// Both results come back only through out parameters, the message as a BSTR that arrives
		/// as a managed string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetLastError(out int errCode, [MarshalAs(UnmanagedType.BStr)] out string errMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GetNewObjectCode([MarshalAs(UnmanagedType.BStr)] out string Key);
		/// <summary>
		/// Each string property here crosses as a BSTR in both directions: as the getter's return
		/// and as the setter's value.
		/// </summary>
		public virtual extern string LicenseServer { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		public virtual extern string CompanyDB { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		public virtual extern string UserName { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		public virtual extern string Password { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		public virtual extern BoSuppLangs language { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		public virtual extern string Server { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		public virtual extern BoDataServerTypes DbServerType { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		public virtual extern string DbUserName { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		public virtual extern string DbPassword { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
		/// <summary>
		/// Connect takes no arguments, so the server, database and login it uses can only come from
		/// the properties set on this object beforehand; its outcome is a plain int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Connect();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Disconnect();
	}
}
