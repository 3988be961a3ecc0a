/*
 * Lists the operation modes, numbered 0, 1 and 2, so the default value is pm_op_Ignore.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("13B8B43B-ED01-47DE-B836-300994C9E153")]
    public enum PMOperationTypeEnum
    {
        pm_op_Ignore,
        pm_op_Add,
        pm_op_Subtract
    }
}
