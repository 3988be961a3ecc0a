/*
 * Two target group kinds, 0 and 1; COM receives the integer, so renumbering changes meaning.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("844D7949-13A5-413F-B1FE-8191B96A01A8")]
    public enum TargetGroupTypeEnum
    {
        tgtCustomer = 0,
        tgtVendor = 1
    }
}
