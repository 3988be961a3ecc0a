/*
 * Declares a dual COM interface with two dispatch members, SetCurrentLine taking an int line
 * number and Add, each forwarded to an unmanaged object.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	///		Interface IRecipients
	///		GUID : f408b086-b6e4-4ee0-9b95-710c117e56f0
	/// </summary>
	[ComImport, Guid("F408B086-B6E4-4EE0-9B95-710C117E56F0"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
	public interface IRecipients
	{
		[DispId(2)]
		void SetCurrentLine(int LineNum);

		[DispId(3)]
		void Add();
	}
}
