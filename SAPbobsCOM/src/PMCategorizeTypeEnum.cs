/*
 * Lists the categorize modes. Because no values are given, they run from 0 to 4, so the default
 * value is pm_cat_Ignore.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("D8365344-F680-41B9-9644-47B999BCBE3F")]
    public enum PMCategorizeTypeEnum
    {
        pm_cat_Ignore,
        pm_cat_OpenAmountAP,
        pm_cat_OpenAmountAR,
        pm_cat_InvoicedAP,
        pm_cat_InvoicedAR
    }
}
