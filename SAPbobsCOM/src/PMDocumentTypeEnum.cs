/*
 * Gives each document kind a fixed integer code that is sent across the COM boundary unchanged, so
 * editing a value changes what the COM side receives.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("3A3EB4BB-A21B-4B4F-9543-2D0607BA40EF")]
    public enum PMDocumentTypeEnum
    {
        /// <summary>
        /// Every member has an explicit value, written in hex or in decimal, so the order of the
        /// members does not matter. For example, pmdt_Delivery is 15 and pmdt_Return, written 0x10,
        /// is 16. No two listed values are equal, so no name is an alias of another.
        /// </summary>
        pmdt_ManualJournalEntry = 30,
        pmdt_SalesQuotation = 0x17,
        pmdt_SalesOrder = 0x11,
        pmdt_Delivery = 15,
        pmdt_Return = 0x10,
        pmdt_ARDownPaymentRequest = 203002,
        pmdt_ARDownPaymentInvoice = 0xcb,
        pmdt_ARInvoice = 13,
        pmdt_ARCreditMemo = 14,
        pmdt_ARReserveInvoice = 13002,
        pmdt_PurchaseQuotation = 540000006,
        pmdt_PurchaseOrder = 0x16,
        pmdt_GoodsReceiptPO = 20,
        pmdt_GoodsReturn = 0x15,
        pmdt_APDownPaymentRequest = 204002,
        pmdt_APDownPaymentInvoice = 0xcc,
        pmdt_APInvoice = 0x12,
        pmdt_APCreditMemo = 0x13,
        pmdt_APReserveInvoice = 18002,
        pmdt_ServiceCall = 0xbf,
        pmdt_GoodsReceipt = 0x3b,
        pmdt_GoodsIssue = 60,
        pmdt_ARCorrectionInvoice = 0xa5,
        pmdt_ARCorrectionInvoiceReversal = 0xa6,
        pmdt_APCorrectionInvoice = 0xa3,
        pmdt_APCorrectionInvoiceReversal = 0xa4
    }
}
