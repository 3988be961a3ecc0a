/*
 * Detail status flag, active as 0 and inactive as 1, passed to COM as that integer.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("2B53068F-C445-42CC-99E4-4D0319A6E3DF")]
    public enum TargetGroupsDetailStatusEnum
    {
        tdsActive = 0,
        tdsInactive = 1
    }
}
