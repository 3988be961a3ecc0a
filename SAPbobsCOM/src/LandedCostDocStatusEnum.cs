/*
 * Open or closed state of a landed cost, as 0 and 1.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {

    [Guid("5BC48341-7493-4F80-81F3-9549C6F94A3D")]
    public enum LandedCostDocStatusEnum {
        lcOpen = 0,
        lcClosed = 1,
    }

}
