/*
 * Wraps a COM object that can be created from .NET and that moves through a set of records. Its
 * members move first, previous, next and last, refresh, read XML, and look a record up by a key
 * string. Each method is an extern with no managed body. The runtime supplies the body and
 * forwards the call through COM interop to the COM object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    /// <summary>
    /// ComImport with this GUID makes `new DataBrowserClass()` activate the COM class registered
    /// under it. ClassInterface None means no extra class interface is generated, so members are
    /// reached through the listed interfaces.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("0D5D4022-6FCC-49A4-AB69-7F4304B47EC9"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DataBrowserClass : IDataBrowser, DataBrowser
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void MoveFirst();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void MovePrevious();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void MoveNext();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        public virtual extern void MoveLast();
        /// <summary>
        /// The DispIds go from 6 to 9. Each number must keep the type library's value, because
        /// late-bound callers dispatch by number and a changed one would reach a different member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        public virtual extern void Refresh();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        public virtual extern void ReadXml([In, MarshalAs(UnmanagedType.BStr)] string XmlFileStr, [In] int Index);
        /// <summary>
        /// The key string crosses as a BSTR, and the COM object alone defines its format. The bool
        /// result is whatever that object reports for the lookup.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        public virtual extern bool GetByKeys([In, MarshalAs(UnmanagedType.BStr)] string keysStr);
    }
}
