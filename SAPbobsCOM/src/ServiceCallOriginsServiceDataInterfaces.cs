/*
 * Picks the data object that GetDataInterface creates; the members take implicit values 0 to 2, so
 * reordering them changes those values.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("A5171D1C-012C-4FD2-8EE9-4EBE6E327703")]
    public enum ServiceCallOriginsServiceDataInterfaces
    {
        scosServiceCallOrigin,
        scosServiceCallOriginParamsCollection,
        scosServiceCallOriginParams
    }
}
