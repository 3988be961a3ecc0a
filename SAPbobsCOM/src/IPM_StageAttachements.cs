namespace SAPbobsCOM
{
	using System;
	using System.Reflection;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	
	/// <summary>
	/// This is the IPM_StageAttachements interface.
	/// </summary>
	[ComImport()]
	[Guid("7A25BE37-63B5-4F47-AB5F-367230FFE893")]
	[TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual))]
	[DefaultMember("Item")]
	public interface IPM_StageAttachements : System.Collections.IEnumerable
	{
		/// <summary>
		/// This method gets Enumerator to be support For Each functionality.
		/// </summary>
		/// <returns>IEnumerator</returns>
		[DispId(-4)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[return : MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[TypeLibFunc((TypeLibFuncFlags.FRestricted))]
		new System.Collections.IEnumerator GetEnumerator();
		/// <summary>
		/// This method gets the PM_StageAttachement.
		/// </summary>
		/// <returns>PM_StageAttachement</returns>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return : MarshalAs(UnmanagedType.Interface)]
		PM_StageAttachement Item([In()][MarshalAs(UnmanagedType.Struct)] object vtIndex);
		/// <summary>
		/// This method adds a new PM_StageAttachement to the collection.
		/// </summary>
		/// <returns>PM_StageAttachement</returns>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return : MarshalAs(UnmanagedType.Interface)]
		PM_StageAttachement Add();
		/// <summary>
		/// This method is for exporting to File.
		/// </summary>
		/// <param name="bstrFileName">File name as a parameter.</param>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(3)]
		void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// This method is for exporting to string.
		/// </summary>
		/// <returns>string</returns>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(4)]
		[return : MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		/// <summary>
		/// This method gets the XML Schema.
		/// </summary>
		/// <returns>string</returns>
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		[DispId(5)]
		[return : MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
	}
}
