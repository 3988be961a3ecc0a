/*
 * Lists the kinds of base document a landed cost can point to, with integer values shared with
 * COM.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {

    [Guid("E8A13197-568A-4D2A-98C0-38F67F1F6023")]
    public enum LandedCostBaseDocumentTypeEnum {
        asDefault = 0,
        asEmpty = 1,
        asGoodsReceiptPO = 2,
        asLandedCosts = 3,
        asPurchaseInvoice = 4,
    }

}
