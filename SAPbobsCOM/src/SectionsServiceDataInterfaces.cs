/*
 * Values passed to SectionsServiceClass.GetDataInterface; they are not numbered explicitly, so
 * they run 0, 1 and 2.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("9DF23B3A-6940-4C70-AEB3-A31BA4E704C5")]
    public enum SectionsServiceDataInterfaces
    {
        ssSection,
        ssSectionsParams,
        ssSectionParams
    }
}
