/*
 * Defines the comparison operators a template condition can use, as integers fixed by COM.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("2C939B98-0E20-4085-8162-5F53FA2D359D")]
    public enum ApprovalTemplateOperationTypeEnum
    {
        /// <summary>
        /// Values cross COM as integers, so keep each number as written. Declaration order is not
        /// significant.
        /// </summary>
        opcodeDoesNotEqual = 6,
        opcodeEqual = 5,
        opcodeGreaterOrEqual = 2,
        opcodeGreaterThan = 1,
        opcodeInRange = 7,
        opcodeLessOrEqual = 4,
        opcodeLessThan = 3,
        opcodeNotInRange = 8,
        opcodeUndefined = 0
    }
}
