/*
 * Declares the COM service that gets, adds, updates, deletes and lists enhanced discount groups. A
 * caller first obtains data or params objects through GetDataInterface or from XML, loads them,
 * and hands them to Get, Add, Update or Delete. Add returns a params object, and GetList returns a
 * collection of them whose elements fit Get or Delete. Each call goes to the server with no
 * managed state in between.
 */
namespace SAPbobsCOM;

using global::System;
using global::System.Collections;
using global::System.ComponentModel;
using global::System.Diagnostics;
using global::System.Diagnostics.CodeAnalysis;
using global::System.Reflection;
using global::System.Runtime.CompilerServices;
using global::System.Runtime.InteropServices;
using global::System.Runtime.Versioning;
using global::System.Security.Permissions;

[Guid("B58D593A-77F5-4F2F-A956-74C09B492384")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
[ComImport]
public interface IEnhancedDiscountGroupsService
{
    /// <summary>
    /// Returns a bare IDispatch typed as object, so the caller casts it to the interface the enum
    /// value selects. A cast to the wrong interface fails with InvalidCastException at that point.
    /// </summary>
    [DispId(1)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object GetDataInterface([In] EnhancedDiscountGroupsServiceDataInterfaces enumMSDI);

    [DispId(2)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object GetDataInterfaceFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

    [DispId(3)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object GetDataInterfaceFromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

    /// <summary>
    /// DispIds jump from 3 to 10, and late-bound callers rely on these exact numbers, so they must
    /// stay as declared.
    /// </summary>
    [DispId(10)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    EnhancedDiscountGroup Get([In][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroupParams pIEnhancedDiscountGroupParams);

    [DispId(11)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    EnhancedDiscountGroupParams Add([In][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroup pIEnhancedDiscountGroup);

    [DispId(12)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void Update([In][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroup pIEnhancedDiscountGroup);

    [DispId(13)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void Delete([In][MarshalAs(UnmanagedType.Interface)] EnhancedDiscountGroupParams pIEnhancedDiscountGroupParams);

    /// <summary>
    /// Takes no filter, and the whole list comes back as one collection of
    /// EnhancedDiscountGroupParams.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(14)]
    [return: MarshalAs(UnmanagedType.Interface)]
    EnhancedDiscountGroupCollectionParams GetList();
}
