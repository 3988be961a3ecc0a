/*
 * Declares a COM-imported collection of VM_B1ValuesData items. It supports indexing through Item,
 * foreach through GetEnumerator, and Add, which returns a VM_B1ValuesData interface. ToXMLFile and
 * ToXMLString write the collection to a file or a string, and GetXMLSchema returns a schema
 * string. All of this runs in the COM object.
 */
#pragma warning disable 1591

namespace SAPbobsCOM
{
	/// <summary>
	/// DefaultMember names Item, so default-member indexing resolves to it, matching DispId 0 on
	/// Item.
	/// </summary>
	[System.Reflection.DefaultMember("Item")]
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.Guid("B14A0ADD-D300-42DE-805B-6DF2FDEF77A9")]
	[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	public class VM_B1ValuesCollectionClass : SAPbobsCOM.IVM_B1ValuesCollection, VM_B1ValuesCollection, System.Collections.IEnumerable
	{
		/// <summary>
		/// The custom marshaler converts the COM IEnumVARIANT into an IEnumerator. DispId -4 is the
		/// standard new-enum identifier, and FRestricted hides the member from browsers.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(-4)]
		[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
		virtual public extern System.Collections.IEnumerator GetEnumerator();

		/// <summary>
		/// vtIndex is marshaled as a VARIANT, and the result as a COM interface pointer wrapped for
		/// managed use.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(0)]
		virtual public extern VM_B1ValuesData Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);

		/// <summary>
		/// Add takes no arguments and returns a VM_B1ValuesData interface from the COM object.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(2)]
		virtual public extern VM_B1ValuesData Add();

		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(3)]
		virtual public extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);

		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(4)]
		virtual public extern string ToXMLString();

		/// <summary>
		/// The return attribute comes after MethodImpl here, but attribute order does not change
		/// marshaling, so the result is still a BSTR.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(5)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		virtual public extern string GetXMLSchema();
	}
}
#pragma warning restore 1591
