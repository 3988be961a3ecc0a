/*
 * Selects what GetDataInterface builds: 0, 1 or 2, sent to COM as integers, so the values must
 * stay fixed.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("FBDDE387-CBD7-417C-9891-89E99E63A5E3")]
    public enum TargetGroupsServiceDataInterfaces
    {
        tgsTargetGroup = 0,
        tgsTargetGroupsParams = 1,
        tgsTargetGroupParams = 2
    }
}
