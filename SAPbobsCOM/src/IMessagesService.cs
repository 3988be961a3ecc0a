/*
 * Declares the dual COM service interface for messages. The getters at dispatch IDs 10 to 12
 * return header collections; a header taken from one of them goes to GetMessage to obtain the full
 * Message, and SendMessage takes a Message and returns a header. Every member is an InternalCall
 * dispatched to the native service.
 */
namespace SAPbobsCOM
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	[ComImport]
	[Guid("A24C6BD6-06BA-47B3-8B67-D628AEFAD721"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IMessagesService
	{
		/// <summary>
		/// The data-interface getters return a bare IDispatch typed as object, so callers must cast
		/// the result to the interface they requested.
		/// </summary>
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object GetDataInterface([In] MessagesServiceDataInterfaces enumMSDI);

		[DispId(2)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

		[DispId(3)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);

		[DispId(10)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MessageHeaders GetInbox();

		[DispId(11)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MessageHeaders GetOutbox();

		[DispId(12)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MessageHeaders GetSentMessages();

		/// <summary>
		/// The header goes in as a COM interface pointer; the returned Message is wrapped by the
		/// runtime.
		/// </summary>
		[DispId(13)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		Message GetMessage([In, MarshalAs(UnmanagedType.Interface)] MessageHeader pMessageHeader);

		/// <summary>
		/// SendMessage hands back a MessageHeader rather than the Message that was passed in.
		/// </summary>
		[DispId(14)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		MessageHeader SendMessage([In, MarshalAs(UnmanagedType.Interface)] Message pMessage);
	}
}
