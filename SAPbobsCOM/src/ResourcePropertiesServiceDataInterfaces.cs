/*
 * Selects which data object GetDataInterface on the resource property service returns.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [Guid("9D645ADC-E67C-4169-BFB5-934247BC4F4E")]
    public enum ResourcePropertiesServiceDataInterfaces
    {
        /// <summary>
        /// The implicit values 0, 1 and 2 are what COM receives, so the member order must stay as
        /// it is.
        /// </summary>
        rpsdiResourceProperty,
        rpsdiResourcePropertyParamsCollection,
        rpsdiResourcePropertyParams
    }
}
