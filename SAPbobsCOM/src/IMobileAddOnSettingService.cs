/*
 * Declares the dual COM service interface for mobile add-on settings. AddMobileAddOnSetting takes
 * a setting and returns its params; the params then key GetMobileAddOnSetting and
 * DeleteMobileAddOnSetting. UpdateMobileAddOnSetting takes the setting itself, and
 * GetMobileAddOnSettingList returns a params collection.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	[ComImport]
	[Guid("DE6F1216-BB68-4F60-AE9F-04B2172910C6"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IMobileAddOnSettingService
	{
		/// <summary>
		/// GetDataInterface returns a bare IDispatch typed as object, so the caller must cast it to
		/// the interface matching the enum value passed.
		/// </summary>
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object GetDataInterface([In] MobileAddOnSettingServiceDataInterfaces enumMSDI);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)]string bstrFileName);

		[DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)]string bstrXMLString);

		/// <summary>
		/// Both the argument and the result cross as COM interface pointers, and the runtime wraps
		/// the returned setting.
		/// </summary>
		[DispId(10)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MobileAddOnSetting GetMobileAddOnSetting([In, MarshalAs(UnmanagedType.Interface)] MobileAddOnSettingParams pIMobileAddOnSettingParams);

		/// <summary>
		/// The returned params object is what later get and delete calls expect.
		/// </summary>
		[DispId(11)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MobileAddOnSettingParams AddMobileAddOnSetting([In, MarshalAs(UnmanagedType.Interface)] MobileAddOnSetting pIMobileAddOnSetting);

		[DispId(12)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void UpdateMobileAddOnSetting([In, MarshalAs(UnmanagedType.Interface)] MobileAddOnSetting pIMobileAddOnSetting);

		[DispId(13)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteMobileAddOnSetting([In, MarshalAs(UnmanagedType.Interface)] MobileAddOnSettingParams pIMobileAddOnSettingParams);

		/// <summary>
		/// The list holds params objects, not settings; each must go through GetMobileAddOnSetting
		/// to load the full setting.
		/// </summary>
		[DispId(14)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MobileAddOnSettingParamsCollection GetMobileAddOnSettingList();
	}
}
