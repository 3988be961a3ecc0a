/*
 * Three usage kinds, 0 to 2, for a TCDByUsage entry; COM receives the integer, so the values must
 * not shift.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("55380723-6BA9-4D7C-AD4C-F55BCCD67BCB")]
    public enum TaxCodeDeterminationTCDByUsageTypeEnum
    {
        tcdbutDefaultSales = 0,
        tcdbutDefaultPurchase = 1,
        tcdbutLine = 2
    }
}
