/*
 * Declares the .NET view of a COM line collection of item localization info, with each member
 * forwarded by DispId.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace SAPbobsCOM
{
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("2254824E-D59D-4A5D-8817-2F49B620154E")]
	[ComImport]
	public class ItemLocalizationInfosClass : IItemLocalizationInfos, ItemLocalizationInfos
	{
		[DispId(5)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Add();
		[DispId(6)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetCurrentLine(int LineNumber);
		/// <summary>
		/// Delete takes no argument, so which line it affects depends on state inside the COM
		/// object. Its DispId is 8, after SetCurrentLine's 6.
		/// </summary>
		[DispId(8)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Delete();
	}
}
