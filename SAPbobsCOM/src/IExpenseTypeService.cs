/*
 * COM service for expense types with fewer operations than the discount group service: data
 * interfaces, Get, Add and Update, but no delete or list call. Objects come from GetDataInterface
 * or its XML variants and are loaded before they are passed in. Add returns the params that Get
 * later accepts.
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

[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
[Guid("9F98B9D6-E181-4C63-B5B5-A27F0F40C40E")]
[ComImport]
public interface IExpenseTypeService
{
    /// <summary>
    /// The enum value picks which data interface is created, and the result is typed object, so the
    /// caller must cast it.
    /// </summary>
    [DispId(1)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object GetDataInterface([In] ExpenseTypeServiceDataInterfaces enumMSDI);

    [DispId(2)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object GetDataInterfaceFromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

    [DispId(3)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object GetDataInterfaceFromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

    [DispId(10)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    ExpenseTypeData Get([In][MarshalAs(UnmanagedType.Interface)] ExpenseTypeParams pIExpenseTypeParams);

    [DispId(11)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    ExpenseTypeParams Add([In][MarshalAs(UnmanagedType.Interface)] ExpenseTypeData pIExpenseTypeData);

    /// <summary>
    /// Returns nothing, so a failure reaches the caller only as an exception mapped from the
    /// server's failure HRESULT.
    /// </summary>
    [DispId(12)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void Update([In][MarshalAs(UnmanagedType.Interface)] ExpenseTypeData pIExpenseTypeData);
}
