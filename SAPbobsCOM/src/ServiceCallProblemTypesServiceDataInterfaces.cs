/*
 * Selects the data object the problem-type service's GetDataInterface creates. The explicit
 * numbers, not the listed order, are what reach COM.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    [Guid("FAA5FCD6-9B60-43D4-A746-F2E9979CE33E")]
    public enum ServiceCallProblemTypesServiceDataInterfaces
    {
        scptsServiceCallProblemType = 0,
        scptsServiceCallProblemTypeParams = 2,
        scptsServiceCallProblemTypeParamsCollection = 1
    }
}
