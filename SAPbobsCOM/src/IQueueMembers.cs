/*
 * Declares a dual COM interface with two dispatch members, SetCurrentLine taking an int line
 * number and Add, both forwarded to an unmanaged object.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IQueueMembers
	///		GUID : a6d332da-630b-44c7-aa91-69f2c1a2501d
	/// </summary>
	[ComImport, Guid("A6D332DA-630B-44C7-AA91-69F2C1A2501D"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IQueueMembers
	{
		[DispId(5)]
		void SetCurrentLine(int LineNum);

		[DispId(6)]
		void Add();
	}
}
