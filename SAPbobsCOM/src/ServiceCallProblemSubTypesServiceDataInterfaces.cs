/*
 * Chooses the data object that the subtypes service's GetDataInterface creates; the members carry
 * implicit values 0, 1 and 2, so their order fixes those values.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("104721AD-FFA8-470B-B075-3DAC58DEC9D5")]
    public enum ServiceCallProblemSubTypesServiceDataInterfaces
    {
        scpstsServiceCallProblemSubType,
        scpstsServiceCallProblemSubTypeParamsCollection,
        scpstsServiceCallProblemSubTypeParams
    }
}
