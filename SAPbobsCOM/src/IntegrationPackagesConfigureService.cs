/*
 * Declares the COM interface for the integration package configuration service; through its
 * CoClass attribute, new on it creates an IntegrationPackagesConfigureServiceClass.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("1780E0E9-0C30-4E17-ABC8-BF21FEE53797")]
    [System.Runtime.InteropServices.CoClass(typeof(IntegrationPackagesConfigureServiceClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IntegrationPackagesConfigureService : IIntegrationPackagesConfigureService {
    }
}
