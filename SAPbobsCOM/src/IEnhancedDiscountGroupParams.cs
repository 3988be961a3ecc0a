/*
 * Managed COM view of the parameter object that IEnhancedDiscountGroupsService returns from Add
 * and takes in Get and Delete. Like the data object, it only writes itself to XML, gives its
 * schema, and loads itself from a file or string, with each string crossing as a BSTR.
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

/// <summary>
/// Members match IEnhancedDiscountGroup one for one, yet the two interfaces are unrelated types, so
/// code typed to one cannot be handed the other.
/// </summary>
[ComImport]
[Guid("6A17E3DD-F18B-4125-9758-2B477447F125")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
public interface IEnhancedDiscountGroupParams
{
    [DispId(1)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

    [DispId(2)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ToXMLString();

    [DispId(3)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetXMLSchema();

    [DispId(4)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

    [DispId(5)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
}
