/*
 * Selects the data object the solution-status service's GetDataInterface creates. The explicit
 * numbers, not the listed order, are what reach COM.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    [Guid("FF9D1F51-B7E0-412B-B8E5-C337C3391B02")]
    public enum ServiceCallSolutionStatusServiceDataInterfaces
    {
        scsssServiceCallSolutionStatus = 0,
        scsssServiceCallSolutionStatusParams = 2,
        scsssServiceCallSolutionStatusParamsCollection = 1
    }
}
