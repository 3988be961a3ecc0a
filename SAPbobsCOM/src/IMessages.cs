/*
 * Declares a dual COM interface whose Add returns an int and whose AddDataColumn passes three BSTR
 * strings and a BoObjectTypes value to the native object.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	[ComImport]
	[Guid("C4DCA924-9189-4969-8609-8564D6E5AFAA"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IMessages
	{
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int Add();

		/// <summary>
		/// Only dispatch IDs 1 and 7 are declared, and late-bound callers must use those exact IDs.
		/// </summary>
		[DispId(7)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AddDataColumn([MarshalAs(UnmanagedType.BStr)] string Title, [MarshalAs(UnmanagedType.BStr)] string Text, BoObjectTypes Object, [MarshalAs(UnmanagedType.BStr)] string ObjectKey);
	}
}
