/*
 * Lists the two resource issue methods, which COM sees as the values 0 and 1.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [Guid("45F31020-0507-462A-BC24-B2E0CD9E2558")]
    public enum ResourceIssueMethodEnum
    {
        rimBackflush,
        rimManual
    }
}
