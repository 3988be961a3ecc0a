/*
 * Declares the COM interface for the collection of integration package parameters, created as an
 * IntegrationPackagesParamsClass.
 */
namespace SAPbobsCOM {
    using SAPbobsCOM;

    [System.Runtime.InteropServices.Guid("385E0B7E-4896-47E6-AA4D-AB3F0EA8355C")]
    [System.Runtime.InteropServices.CoClass(typeof(IntegrationPackagesParamsClass))]
    [System.Runtime.InteropServices.ComImport()]
    public interface IntegrationPackagesParams : IIntegrationPackagesParams {
    }
}
