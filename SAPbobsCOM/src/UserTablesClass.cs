/*
 * Declares a COM-imported collection of UserTable objects that can be indexed through Item and
 * walked with foreach. Item is the default member, and GetEnumerator turns the COM enumerator into
 * a .NET IEnumerator.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	[System.Reflection.DefaultMember("Item")]
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("CD793E21-582C-4408-8AF7-1B256D29BF5A")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class UserTablesClass : SAPbobsCOM.IUserTables, UserTables, System.Collections.IEnumerable
	{
		/// <summary>
		/// Index travels as a VARIANT, so any value that converts to one can be passed, and the COM
		/// object decides how to read it. The result comes back as a UserTable interface.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(0)]
		virtual public extern UserTable Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);

		/// <summary>
		/// The custom marshaler wraps the COM IEnumVARIANT as an IEnumerator. DispId -4 is the
		/// standard new-enum identifier, and FRestricted hides the member from type-library
		/// browsers.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(-4)]
		[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
		virtual public extern System.Collections.IEnumerator GetEnumerator();
	}
}
#pragma warning restore 1591
