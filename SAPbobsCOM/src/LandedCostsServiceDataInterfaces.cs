/*
 * Chooses which object type LandedCostsServiceClass.GetDataInterface returns, by integer value.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM {

    [Guid("9172E20C-EE6E-49DE-A3ED-B1A1BFE5DC10")]
    public enum LandedCostsServiceDataInterfaces {
        lcsLandedCost = 0,
        lcsLandedCostsParams = 1,
        lcsLandedCostParams = 2,
    }

}
