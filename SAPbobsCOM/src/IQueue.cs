/*
 * Declares a dual COM interface for add, update, remove, string-keyed lookup and XML export, with
 * each call forwarded by the runtime to an unmanaged object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    ///     Interface IQueue
    ///     GUID : 8c5510f0-aa36-4cbd-a5ac-7dcf29ee0249
    /// </summary>
    [ComImport, Guid("8C5510F0-AA36-4CBD-A5AC-7DCF29EE0249"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IQueue
    {


        [DispId(6)]
        int Add();

        [DispId(7)]
        int Update();

        [DispId(8)]
        int Remove();

        /// <summary>
        /// bstrQueueID crosses as a BSTR, and the bool return is marshalled from a COM VARIANT_BOOL
        /// by default.
        /// </summary>
        [DispId(9)]
        bool GetByKey([In, MarshalAs(UnmanagedType.BStr)]string bstrQueueID);

        [DispId(10)]
        void SaveXML([MarshalAs(UnmanagedType.BStr), In, Out]ref string FileName);

        [DispId(14)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAsXML();

        [DispId(15)]
        void SaveToFile([In, MarshalAs(UnmanagedType.BStr)]string FileName);
    }
}
