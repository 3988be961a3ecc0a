/*
 * Exposes a COM collection of EnhancedDiscountGroupParams that can be indexed, grown with Add,
 * walked with foreach, and written to XML or described by a schema. Unlike the single-item
 * interfaces, it has no call that loads XML back in.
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

[ComImport]
[Guid("1E63B1F0-8B5B-437A-90B2-4218ED13CBA9")]
[DefaultMember("Item")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
public interface IEnhancedDiscountGroupCollectionParams : IEnumerable
{
    /// <summary>
    /// DispId -4 is the standard COM new-enumerator slot. The custom marshaler wraps the server's
    /// IEnumVARIANT as an IEnumerator, and redeclaring the inherited method with new lets these
    /// attributes apply, so foreach reaches the server.
    /// </summary>
    [DispId(-4)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    new IEnumerator GetEnumerator();

    /// <summary>
    /// DispId 0 makes Item the default member for late-bound callers, matching DefaultMember. The
    /// index travels as a VARIANT, so the server decides which kinds and ranges of value it
    /// accepts.
    /// </summary>
    [DispId(0)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    EnhancedDiscountGroupParams Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);

    /// <summary>
    /// Takes no argument and hands back the element it created, which the caller then loads.
    /// </summary>
    [DispId(2)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    EnhancedDiscountGroupParams Add();

    [DispId(3)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

    [DispId(4)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ToXMLString();

    [DispId(5)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetXMLSchema();
}
