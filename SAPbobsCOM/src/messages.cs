/*
 * Exposes a family of COM message objects to managed code. Single items (message header, data
 * line, data column and message) can be saved to and loaded from XML. Matching collection classes
 * can be enumerated, indexed, extended and written out as XML, and a Messages object offers Add
 * and AddDataColumn. Every method is extern with InternalCall, so the runtime forwards each call
 * to the COM object by its DispId, with strings marshaled as BSTRs. The single-item classes share
 * DispIds 1 to 5 for the same five XML members, and the collections share -4, 0 and 2 to 5.
 */
namespace SAPbobsCOM {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;

    #pragma warning disable 1591

    #region MessageHeaderClass
    /// <summary>
    /// FCanCreate lets the type library allow clients to create it directly.
    /// ClassInterfaceType.None means no class interface is generated, so calls go through
    /// IMessageHeader and MessageHeader.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("FF4507B4-AF5E-4599-89D6-B24974CE248E")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessageHeaderClass : IMessageHeader, MessageHeader
    {
        /// <summary>
        /// Writes to the given file path, which crosses to COM as a BSTR marked in-only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Both FromXML methods return void, so they load state into this existing object rather
        /// than producing a new one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    #endregion

    #region MessageHeadersClass
    /// <summary>
    /// DefaultMember names Item as the default member for late-bound callers, matching its DispId
    /// 0.
    /// </summary>
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("D03750AE-84B3-4539-A931-36AAA98C4EBB")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessageHeadersClass : IMessageHeaders, MessageHeaders, System.Collections.IEnumerable
    {
        /// <summary>
        /// The custom marshaler turns the IEnumVARIANT from DispId -4 into an IEnumerator. Each
        /// enumerated item therefore arrives as object and is cast to MessageHeader by a typed
        /// foreach.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// The VARIANT index lets one method accept whatever index kinds the COM side supports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MessageHeader Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
        /// <summary>
        /// Returns a MessageHeader interface reference rather than the concrete MessageHeaderClass.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MessageHeader Add();
        /// <summary>
        /// Collections have only the write side of XML. Unlike the single header, they declare no
        /// FromXMLFile or FromXMLString.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    #endregion

    #region MessagesClass
    /// <summary>
    /// Has no XML members. Its Add returns an int, unlike the collection Add methods in this file,
    /// which return objects.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("C397C564-B506-4649-9C12-E4B63BBD7711")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessagesClass : IMessages, Messages
    {
        /// <summary>
        /// The int result comes straight back from the COM call. This wrapper neither checks nor
        /// translates it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern int Add();
        /// <summary>
        /// All four arguments go to COM unchanged: three as BSTRs and Object as its BoObjectTypes
        /// value. The jump from DispId 1 to 7 shows dispatch finds members by number, not by
        /// declaration order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern void AddDataColumn([MarshalAs(UnmanagedType.BStr)] string Title, [MarshalAs(UnmanagedType.BStr)] string Text, BoObjectTypes Object, [MarshalAs(UnmanagedType.BStr)] string ObjectKey);
    }
    #endregion

    #region MessageDataLineClass
    /// <summary>
    /// Has the same XML contract as MessageHeaderClass under its own GUID. The GUID, not the class
    /// name, identifies which COM class is bound.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("DEA042B3-1E27-4546-9F43-D78BD356E060")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessageDataLineClass : IMessageDataLine, MessageDataLine
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// FromXMLFile takes a file path, while FromXMLString takes raw XML text. Both strings are
        /// passed in only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    #endregion

    #region MessageDataLinesClass
    /// <summary>
    /// Collection counterpart of MessageDataLineClass, with the same DispId layout as
    /// MessageHeadersClass.
    /// </summary>
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("6956AD8B-4137-40EE-8614-DBC251938619")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessageDataLinesClass : IMessageDataLines, MessageDataLines, System.Collections.IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// Item and Add both yield MessageDataLine interface references, not the concrete class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MessageDataLine Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MessageDataLine Add();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    #endregion

    #region MessageDataColumnClass
    /// <summary>
    /// Single data column object. Its GUID is what COM activation uses, so changing it would bind
    /// this class to a different COM class.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("6D9B2EFB-F9A8-4AE9-9C92-6C0DDF80EA56")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessageDataColumnClass : IMessageDataColumn, MessageDataColumn
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Loads into the existing column in place, since the method returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    #endregion

    #region MessageDataColumnsClass
    /// <summary>
    /// Collection of MessageDataColumn items, enumerable through IEnumerable like the other
    /// collections here.
    /// </summary>
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("36FA3872-B465-409C-8F70-24AC72D4D5CE")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessageDataColumnsClass : IMessageDataColumns, MessageDataColumns, System.Collections.IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// DispId 0 is the COM default-value slot, which is how late-bound callers reach Item
        /// without naming it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MessageDataColumn Item([In()] [MarshalAs(UnmanagedType.Struct)] object vtIndex);
        /// <summary>
        /// Takes no argument and hands back a MessageDataColumn reference from the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern MessageDataColumn Add();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        /// <summary>
        /// Takes no parameters. The BSTR schema text is converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    #endregion

    #region MessageClass
    /// <summary>
    /// Top-level message object with the same five XML members, under the same DispIds 1 to 5, as
    /// the header, line and column classes.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("5F05E0D7-EA2B-4FA6-B7DB-D436CB1AAD63")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class MessageClass : IMessage, Message
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Returns nothing, so state loaded from the file is read back afterwards through
        /// ToXMLString or other interface members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// The XML text is marshaled as a BSTR and passed in only, and the message object is
        /// changed in place.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([In()] [MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    #endregion
}
