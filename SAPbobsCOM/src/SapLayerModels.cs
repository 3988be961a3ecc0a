/*
 * Declares the int-backed enums used by the services and data objects in this namespace, each
 * tagged with a Guid that identifies it in the COM type library. Most members take implicit values
 * counting up from 0 in declaration order, so inserting or reordering one changes the numbers sent
 * to COM. Members with explicit values keep them regardless of their position.
 */
namespace SAPbobsCOM {
    [System.Runtime.InteropServices.Guid("3E09066C-0548-4EF8-B096-FAC629B637D1")]
    public enum ResidenceNumberTypeEnum : int {
        rntSpanishFiscalID, 
        rntVATRegistrationNumber, 
        rntPassport, 
        rntFiscalIDIssuedbytheResidenceCountry,
        rntCertificateofFiscalResidence, 
        rntOtherDocument
    }

    [System.Runtime.InteropServices.Guid("422717BC-D196-4BFD-BFBF-52438F2DE98B")]
    public enum ResourceAllocationEnum : int {
        /// <summary>
        /// raOnStartDate=0, raOnEndDate=1, raStartDateForwards=2, raEndDateBackwards=3. A zeroed
        /// value reads as raOnStartDate.
        /// </summary>
        raOnStartDate, 
        raOnEndDate, 
        raStartDateForwards, 
        raEndDateBackwards
    }

    [System.Runtime.InteropServices.Guid("16363999-9AA0-4152-AE45-4DC2B32DCAEB")]
    public enum ResourceCapacitiesServiceDataInterfaces : int {
        rcsdiResourceCapacity,
        rcsdiResourceCapacityParamsCollection,
        rcsdiResourceCapacityParams,
        rcsdiResourceCapacityWithFilterParams
    }
    [System.Runtime.InteropServices.Guid("621377DA-3A5A-4123-9AA1-EF22E38B7B17")]
    public enum ResourceCapacityActionEnum : int {
        /// <summary>
        /// rcaUnknown is 0, so default(ResourceCapacityActionEnum) reads as rcaUnknown. The last
        /// member, rcaReceiptFromProductionCreate, is 8.
        /// </summary>
        rcaUnknown, 
        rcaProductionOrderCreate, 
        rcaProductionOrderClose,
        rcaProductionOrderReschedule,
        rcaProductionOrderAddLine,
        rcaProductionOrderDeleteLine,
        rcaProductionOrderUpdateLine,
        rcaIssueForProductionCreate,
        rcaReceiptFromProductionCreate
    }

    [System.Runtime.InteropServices.Guid("1570C767-9EA3-4517-9276-1DD577DA7A35")]
    public enum ResourceCapacityBaseTypeEnum : int {
        /// <summary>
        /// Explicit values: rcbtProductionOrder has the same 202 as the ProductionOrder members of
        /// the owning and source type enums, so casting between these enums through int keeps that
        /// case.
        /// </summary>
        rcbtNone=0, 
        rcbtProductionOrder=202
    }

    [System.Runtime.InteropServices.Guid("D7D1E8E0-696F-4B0A-966B-E457805F933D")]
    public enum ResourceCapacityMemoSourceEnum : int {
        /// <summary>
        /// The members take implicit values 0 to 2, with rcmsUnknown as the zero default.
        /// </summary>
        rcmsUnknown,
        rcmsResourceCapacityForm,
        rcmsSetDailyInternalCapacitiesForm
    }

    [System.Runtime.InteropServices.Guid("46BEF670-1ECA-470A-BADD-24FF71F51B96")]
    public enum ResourceCapacityOwningTypeEnum : int {
        rcotNone=0, 
        /// <summary>
        /// These values are explicit and not in ascending order, so they must not be renumbered.
        /// They match the same-named members of ResourceCapacitySourceTypeEnum one for one.
        /// </summary>
        rcotProductionOrder=202, 
        rcotIssueForProduction=60, 
        rcotReceiptFromProduction=59
    }

    [System.Runtime.InteropServices.Guid("B14CA5B5-4C1D-47D8-926E-D6AFF2D12241")]
    public enum ResourceCapacityRevertedTypeEnum : int {
        /// <summary>
        /// rcrtIssueForProduction shares the value 60 with the IssueForProduction members of the
        /// owning and source type enums.
        /// </summary>
        rcrtNone=0,
        rcrtIssueForProduction=60
    }

    [System.Runtime.InteropServices.Guid("944BB202-6AD4-4B74-94C7-7C47AF7257DD")]
    public enum ResourceCapacitySourceTypeEnum : int {
        rcstNone=0, 
        rcstProductionOrder=202, 
        rcstIssueForProduction=60, 
        rcstReceiptFromProduction=59
    }

    [System.Runtime.InteropServices.Guid("CBAAD783-D9E9-47E6-96A0-3F2231448426")]
    public enum ResourceCapacityTypeEnum : int {
        /// <summary>
        /// The members are rctInternal=0, rctOrdered=1, rctCommitted=2 and rctConsumed=3, in
        /// declaration order.
        /// </summary>
        rctInternal, 
        rctOrdered, 
        rctCommitted, 
        rctConsumed
    }

    [System.Runtime.InteropServices.Guid("2C6E40FB-9445-4287-AF7E-30699C64FC02")]
    public enum ReportTypesServiceDataInterfaces : int {
        rtsReportType,
        rtsReportTypesParams,
        rtsReportTypeParams
    }
}
