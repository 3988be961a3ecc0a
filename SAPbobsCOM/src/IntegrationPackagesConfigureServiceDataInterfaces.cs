/*
 * Lists the three values that GetDataInterface on the configuration service takes as its argument.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;

    [Guid("3968930D-3E71-4259-91F6-2984AE93BC34")]
    public enum IntegrationPackagesConfigureServiceDataInterfaces {
        
        ipcsIntegrationPackageConfigure = 0,
        
        ipcsIntegrationPackagesParams = 1,
        
        ipcsIntegrationPackageParams = 2,
    }
}
