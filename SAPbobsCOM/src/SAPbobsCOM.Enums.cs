namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    ///Represents the available deposit types.
    ///</summary>
    [System.Runtime.InteropServices.GuidAttribute("804AA1BE-5344-4C03-AB23-D2B3E7F2C572")]
    public enum BoDepositTypeEnum
    {
        
        /// <summary>
        /// Checks come first and have the value 0. A field of this type that is never set therefore
        /// reads as checks.
        /// </summary>
        dtChecks = 0,
        
        dtCredit = 1,
        
        dtCash = 2,
        
        /// <summary>
        /// dtBOE is the highest deposit kind. Any integer above 3 cast to this enum does not match
        /// a named member.
        /// </summary>
        dtBOE = 3,
    }

    /// <summary>
    /// These values go to the DI API as raw integers, so renumbering a member makes the server read
    /// a different document type with no error on either side.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2BC1DAED-2C85-5CB4-F4B8-B4268D83C524")]
    public enum BoDocumentTypes
    {
        
        /// <summary>
        ///Item
        ///</summary>
        dDocument_Items = 0,
        
        /// <summary>
        ///Service
        ///</summary>
        dDocument_Service = 1,
    }

    /// <summary>
    /// The receipt kind decides whether a payment's counterpart is a customer, a supplier or a G/L
    /// account. A payment on account to a vendor needs rSupplier, which is 2. Setting 0 by mistake
    /// would post the payment against a customer.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("03104AC0-0DEC-4C3D-B1A0-833313B13E82")]
    public enum BoRcptTypes
    {
        
        /// <summary>
        ///Customer
        ///</summary>
        rCustomer = 0,
        
        /// <summary>
        ///G/L Account
        ///</summary>
        rAccount = 1,
        
        /// <summary>
        ///Supplier
        ///</summary>
        rSupplier = 2,
    }

    /// <summary>
    ///Represents the default yes/no options.
    ///</summary>
    [System.Runtime.InteropServices.GuidAttribute("2BB4DFED-2B33-5CE2-F4A8-A4335A82E224")]
    public enum BoYesNoEnum
    {
        
        /// <summary>
        ///No
        ///</summary>
        tNO = 0,
        
        /// <summary>
        ///Yes
        ///</summary>
        tYES = 1,
    }

    /// <summary>
    /// This enum names the data objects the deposit service hands out. The four values count up
    /// from zero with no gaps. The server matches them by number, so keep each value the same even
    /// if a member is renamed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("180225F9-B385-4066-A96C-8A36103CC3C6")]
    public enum DepositsServiceDataInterfaces
    {
        
        /// <summary>
        /// dsDeposit is the deposit record that gets added or updated. The other members are
        /// parameter shapes used to look up, list or cancel deposits.
        /// </summary>
        dsDeposit = 0,
        
        dsDepositsParams = 1,
        
        dsDepositParams = 2,
        
        /// <summary>
        /// This shape names the check row to cancel inside an existing deposit. It is not a new
        /// deposit.
        /// </summary>
        dsCancelCheckRowParams = 3,
    }
    
    /// <summary>
    /// Each value is the numeric object code the company service uses to hand back one business
    /// service. The codes are not in order and have no fixed width: they range from 25 for deposits
    /// up to 1980000009. Any new member must therefore copy the code the server expects, and must
    /// not take the next free number.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("3C32A378-6229-4F47-B618-A15FFD6BA1F9")]
    public enum ServiceTypes
    {
        
        /// <summary>
        /// This member is listed first but has code 81, so the order of members here says nothing
        /// about their numbers.
        /// </summary>
        MessagesService = 81,
        
        /// <summary>
        ///Numbering
        ///</summary>
        SeriesService = 35,
        
        /// <summary>
        ///Report Layout
        ///</summary>
        ReportLayoutsService = 232,
        
        /// <summary>
        ///Form Preferences
        ///</summary>
        FormPreferencesService = 41,
        
        /// <summary>
        ///Chart of Accounts
        ///</summary>
        AccountsService = 1001,
        
        /// <summary>
        ///Business Partner Master Data
        ///</summary>
        BusinessPartnersService = 1002,
        
        /// <summary>
        ///User Menu
        ///</summary>
        UserMenuService = 2002,
        
        /// <summary>
        ///Approval Templates stage
        ///</summary>
        ApprovalStagesService = 120,
        
        /// <summary>
        ///Alert Management
        ///</summary>
        AlertManagementService = 80,
        
        /// <summary>
        ///Approval Template
        ///</summary>
        ApprovalTemplatesService = 121,
        
        /// <summary>
        ///Report Filter
        ///</summary>
        ReportFilterService = 180,
        
        /// <summary>
        /// Codes in the ten-million range come from a different numbering block than the small
        /// codes. Both kinds are passed through the same parameter without any change.
        /// </summary>
        ExternalCallsService = 10000020,
        
        ProjectsService = 63,
        
        /// <summary>
        ///Bank Statements
        ///</summary>
        BankStatementsService = 10000003,
        
        /// <summary>
        ///Customs Declaration Document
        ///</summary>
        CustomsDeclarationService = 283,
        
        /// <summary>
        ///Alternative Items
        ///</summary>
        AlternativeItemsService = 107,
        
        /// <summary>
        ///Account Category
        ///</summary>
        AccountCategoryService = 238,
        
        /// <summary>
        ///BOE Document Types
        ///</summary>
        BOEDocumentTypesService = 267,
        
        /// <summary>
        ///BOE Portfolios
        ///</summary>
        BOEPortfoliosService = 268,
        
        /// <summary>
        ///BOE Instructions
        ///</summary>
        BOEInstructionsService = 269,
        
        /// <summary>
        ///Countries
        ///</summary>
        CountriesService = 129,
        
        /// <summary>
        ///Marketing Interests
        ///</summary>
        SalesOpportunityInterestsSetupService = 98,
        
        /// <summary>
        ///Marketing Sources
        ///</summary>
        SalesOpportunitySourcesSetupService = 100,
        
        /// <summary>
        ///Marketing Competitors
        ///</summary>
        SalesOpportunityCompetitorsSetupService = 109,
        
        /// <summary>
        ///Marketing Reasons
        ///</summary>
        SalesOpportunityReasonsSetupService = 102,
        
        PredefinedTextsService = 215,
        
        /// <summary>
        ///Business Partner Master Data Properties
        ///</summary>
        BusinessPartnerPropertiesService = 44,
        
        /// <summary>
        ///Service Call Status
        ///</summary>
        ServiceCallStatusService = 167,
        
        /// <summary>
        ///Service Call Problem Types
        ///</summary>
        ServiceCallProblemTypesService = 169,
        
        /// <summary>
        ///Departments
        ///</summary>
        DepartmentsService = 119,
        
        /// <summary>
        ///Employee Roles Setup
        ///</summary>
        EmployeeRolesSetupService = 172,
        
        /// <summary>
        ///Branch
        ///</summary>
        BranchesService = 118,
        
        /// <summary>
        ///Service Call Types
        ///</summary>
        ServiceCallTypesService = 168,
        
        /// <summary>
        ///Service Call Origins
        ///</summary>
        ServiceCallOriginsService = 192,
        
        /// <summary>
        ///Service Call Solution Status
        ///</summary>
        ServiceCallSolutionStatusService = 188,
        
        /// <summary>
        ///Cash Discounts
        ///</summary>
        CashDiscountsService = 133,
        
        /// <summary>
        ///Dimensions
        ///</summary>
        DimensionsService = 251,
        
        /// <summary>
        ///DNF Codes
        ///</summary>
        DNFCodeSetupService = 140000041,
        
        /// <summary>
        ///Profit Center
        ///</summary>
        ProfitCentersService = 61,
        
        /// <summary>
        ///NCM Codes Setup
        ///</summary>
        NCMCodesSetupService = 257,
        
        /// <summary>
        ///Dunning Terms Service
        ///</summary>
        DunningTermsService = 196,
        
        /// <summary>
        ///Distribution Rules - Setup
        ///</summary>
        DistributionRulesService = 62,
        
        /// <summary>
        ///Financial Years
        ///</summary>
        FinancialYearsService = 10000073,
        
        /// <summary>
        ///Sections
        ///</summary>
        SectionsService = 10000074,
        
        /// <summary>
        ///Certificate Series
        ///</summary>
        CertificateSeriesService = 10000075,
        
        /// <summary>
        ///Nature of Assessees
        ///</summary>
        NatureOfAssesseesService = 10000077,
        
        /// <summary>
        ///Material Revaluation
        ///</summary>
        MaterialRevaluationFIFOService = 1006,
        
        /// <summary>
        ///State
        ///</summary>
        StatesService = 130,
        
        /// <summary>
        ///Payment Blocks
        ///</summary>
        PaymentBlocksService = 159,
        
        /// <summary>
        ///Allocation Code for Bank Charges
        ///</summary>
        BankChargesAllocationCodesService = 239,
        
        /// <summary>
        ///Material Groups
        ///</summary>
        MaterialGroupsService = 256,
        
        /// <summary>
        ///ServiceGroups
        ///</summary>
        ServiceGroupsService = 255,
        
        /// <summary>
        ///Payment Means Checks
        ///</summary>
        CheckLinesService = 27,
        
        /// <summary>
        /// This is the credit card counterpart to the check lines just above it.
        /// </summary>
        CreditLinesService = 72,
        
        /// <summary>
        ///Bills of Exchange Document
        ///</summary>
        BOELinesService = 181,
        
        /// <summary>
        /// Deposits use code 25, checks use 27 and credit lines use 72. None of these lines up with
        /// the zero-based deposit kinds in BoDepositTypeEnum, so the two enums cannot be converted
        /// into each other.
        /// </summary>
        DepositsService = 25,
        
        /// <summary>
        /// Large codes like this one are close to the top of the 32-bit int range, so they must
        /// stay int and never be narrowed to a smaller type.
        /// </summary>
        ChangeLogsService = 130000000,
        
        /// <summary>
        ///Approval Requests
        ///</summary>
        ApprovalRequestsService = 122,
        
        /// <summary>
        /// Codes in the 530 million range sit between the 48 million and 1 billion blocks, and the
        /// list does not keep them in numeric order.
        /// </summary>
        DeductionTaxSubGroupsService = 530000000,
        
        EmployeeTransfersService = 480000001,
        
        /// <summary>
        /// This is one of the largest codes in the list. Like the other big codes, it only fits
        /// because the enum's underlying type is int.
        /// </summary>
        GTIsService = 1230000004,
        
        CockpitsService = 1210000000,
        
        TaxWebSitesService = 1160000000,
        
        /// <summary>
        ///Cash Flow Statement Line Items
        ///</summary>
        CashFlowLineItemsService = 242,
        
        TaxCodeDeterminationsService = 540000005,
        
        ReportTypesService = 10000196,
        
        /// <summary>
        ///Activities Parameters
        ///</summary>
        ActivitiesService = 1007,
        
        AccrualTypesService = 540000048,
        
        CostCenterTypesService = 540000042,
        
        ElectronicFileFormatsService = 410000005,
        
        DashboardPackagesService = 1210000008,
        
        NFModelsService = 540000056,
        
        /// <summary>
        /// The code 26 belongs to external reconciliations, even though it sits right next to the
        /// deposit code 25. Codes that are close in number do not mean the services are related.
        /// </summary>
        ExternalReconciliationsService = 26,
        
        BrazilNumericIndexersService = 540000066,
        
        BrazilStringIndexersService = 540000065,
        
        BrazilFuelIndexersService = 540000067,
        
        BrazilBeverageIndexersService = 540000068,
        
        /// <summary>
        ///Blanket Agreements
        ///</summary>
        BlanketAgreementsService = 1250000025,
        
        LandedCostsService = 69,
        
        ExtendedTranslationsService = 1320000005,
        
        KPIsService = 1320000000,
        
        TargetGroupsService = 1320000002,
        
        CampaignsService = 1320000012,
        
        PartnersSetupsService = 108,
        
        JournalEntryDocumentTypeService = 1560000001,
        
        EmployeeIDTypeService = 1560000000,
        
        TransactionCodesService = 45,
        
        LegalDataService = 540000073,
        
        ServiceTaxPostingService = 1520000001,
        
        BatchNumberDetailsService = 10000044,
        
        SerialNumberDetailsService = 10000045,
        
        OccurrenceCodesService = 1320000032,
        
        RetornoCodesService = 1320000028,
        
        BrazilMultiIndexersService = 1720000001,
        
        DepreciationTypePoolsService = 1470000004,
        
        DepreciationTypesService = 1470000000,
        
        DeterminationCriteriasService = 1470000048,
        
        GLAccountAdvancedRulesService = 1470000057,
        
        WarehouseSublevelCodesService = 10000205,
        
        BinLocationAttributesService = 10000204,
        
        BinLocationFieldsService = 10000203,
        
        BinLocationsService = 10000206,
        
        EnhancedDiscountGroupsService = 1470000077,
        
        DepreciationAreasService = 1470000003,
        
        FAAccountDeterminationsService = 1470000002,
        
        AssetClassesService = 1470000032,
        
        AssetCapitalizationService = 1470000049,
        
        AssetCapitalizationCreditMemoService = 1470000060,
        
        AssetTransferService = 1470000090,
        
        AssetManualDepreciationService = 1470000075,
        
        AssetRetirementService = 1470000094,
        
        BarCodesService = 1470000062,
        
        UnitOfMeasurementGroupsService = 10000197,
        
        UnitOfMeasurementsService = 10000199,
        
        FixedAssetItemsService = 1470000074,
        
        AssetDepreciationGroupsService = 1470000220,
        
        /// <summary>
        ///Asset Groups
        ///</summary>
        AssetGroupsService = 1470000046,
        
        AttributeGroupsService = 1470000226,
        
        IntrastatConfigurationService = 1470000035,
        
        IntegrationPackagesConfigureService = 1470000264,
        
        /// <summary>
        ///LBPS Positions Setup
        ///</summary>
        EmployeePositionService = 210,
        
        /// <summary>
        ///LBPS for Termination Reasons Setup
        ///</summary>
        TerminationReasonService = 174,
        
        /// <summary>
        ///LBPS for Employee Status Setup
        ///</summary>
        EmployeeStatusService = 173,
        
        /// <summary>
        /// This is the code with the largest numeric value in the enum.
        /// </summary>
        MaterialRevaluationSNBService = 1980000001,
        
        TrackingNotesService = 1980000009,
        
        InventoryPostingsService = 10000071,
        
        InventoryCountingsService = 1470000065,
        
        InventoryOpeningBalancesService = 310000001,
        
        EmailGroupsService = 234000004,
        
        NFTaxCategoriesService = 264,
        
        GovPayCodesService = 243000001,
        
        TaxCodeDeterminationsTCDService = 266,
        
        /// <summary>
        /// The code 541 sits in the small-number block even though it is listed among the large
        /// codes.
        /// </summary>
        FiscalPrinterService = 541,
        
        POSDailySummaryService = 231000008,
        
        CycleCountDeterminationsService = 1470000092,
        
        ServiceCallProblemSubTypesService = 234000015,
        
        PaymentCalculationService = 1470000079,
        
        TaxInvoiceReportService = 245,
        
        WorkflowTaskService = 1620000000,
        
        CampaignResponseTypeService = 242000000,
        
        WitholdingTaxDefinitionService = 234000019,
        
        ElectronicCommunicationActionService = 1470000073,
        
        ResourcesService = 290,
        
        ResourcePropertiesService = 291,
        
        ResourceGroupsService = 292,
        
        ResourceCapacitiesService = 1350000008,
        
        ProjectManagementConfigurationService = 234000026,
        
        ProjectManagementTimeSheetService = 234000024,
        
        ProjectManagementService = 234000021,
        
        ElectronicCommunicationActionsService = 1730000002,
        
        RecurringTransactionService = 540000043,
        
        ValueMappingCommunicationService = 254000010,
        
        ValueMappingService = 254000008,
        
        ExpenseTypeService = 242000007,
        
        MobileAddOnSettingService = 480000003,
        
        ActivityRecipientListsService = 234000033,
        
        MobileAppService = 242000018,
        
        RouteStagesService = 296,
        
        RoutingDateCalculationService = 256007001,
        
        CostElementService = 256000006,
        
        /// <summary>
        /// Internal reconciliations use 1004, which is in a different block from the external
        /// reconciliations code of 26.
        /// </summary>
        InternalReconciliationsService = 1004,
        
        IndiaSacCodeService = 254000014,
        
        QueryAuthGroupService = 410000341,
        
        UserGroupService = 231000000,
        
        SensitiveDataAccessService = 256000009,
        
        TransportationDocumentService = 254000017,
        
        EWBTransporterService = 256000020,
    }
}
