/*
 * Lists the resource kinds machine, labor and other, which COM sees as the values 0, 1 and 2.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [Guid("26D284D3-25FA-4437-B1D7-AA0865CFBDB0")]
    public enum ResourceTypeEnum
    {
        rtMachine,
        rtLabor,
        rtOther
    }
}
