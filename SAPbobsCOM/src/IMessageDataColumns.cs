/*
 * Declares the dual COM interface for a collection of message data columns, so the native object
 * can be called through its vtable or through IDispatch. Every member is an InternalCall stub that
 * the runtime forwards to COM, with strings marshaled as BSTRs. Declaration order must match the
 * native vtable, or calls land in the wrong slot.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	using System.Reflection;
	using System.Collections;

	[ComImport]
	[DefaultMember("Item")]
	[Guid("002ACD1C-A740-40C7-9927-33E4CB58536F"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IMessageDataColumns : IEnumerable
	{
		/// <summary>
		/// Dispatch ID -4 is the standard enumerator slot; the custom marshaler wraps the native
		/// enumerator as an IEnumerator, so foreach over the collection works.
		/// </summary>
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		IEnumerator GetEnumerator();

		/// <summary>
		/// Item sits at dispatch ID 0, the default value member; the index is marshaled as a
		/// VARIANT, so any boxed value can be passed and the native side decides what it accepts.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MessageDataColumn Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MessageDataColumn Add();

		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)]string bstrFileName);

		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string ToXMLString();

		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string GetXMLSchema();
	}
}
