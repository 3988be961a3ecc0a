// Types that the declarations of 004 (and 002) name but no file declares. Generated from the
// compiler's missing-type errors; each carries only the members something here calls (none so far).
// Guids are derived from the type name, not taken from any type library.
namespace SAPbobsCOM
{
    using System.Reflection;
    using System.Runtime.InteropServices;

    [ComImport, Guid("2F1AE201-D55F-3CAC-8D6B-E0C09946D038"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ActivityCheckIn : IActivityCheckIn { }
    [ComImport, Guid("A9677EBB-73F7-3654-A5FC-1646310FC58C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ActivityInstanceParams : IActivityInstanceParams { }
    [ComImport, Guid("437B9E29-3FA1-343F-996C-20E1632ACD73"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ActivityRecipient : IActivityRecipient { }
    [ComImport, Guid("04277EBF-0DC4-3575-A9BC-3EC76CA85125"), CoClass(typeof(ActivityStatusClass))]
    public interface ActivityStatus : IActivityStatus { }
    [ComImport, Guid("0F188A94-7789-3E79-8BA9-9D1B1558DD9A"), CoClass(typeof(ActivityTypesClass))]
    public interface ActivityTypes : IActivityTypes { }
    [ComImport, Guid("1CD2BE1C-7238-3E99-B41F-45875B85B468"), CoClass(typeof(AdditionalExpensesClass))]
    public interface AdditionalExpenses : IAdditionalExpenses { }
    [ComImport, Guid("E08E6A14-CB25-3300-B721-DAAB0B846277"), CoClass(typeof(AdminInfoClass))]
    public interface AdminInfo : IAdminInfo { }
    [ComImport, Guid("771459AB-E128-37AC-9330-1615C1E5A482"), CoClass(typeof(AdvancedGLAccountParamsClass))]
    public interface AdvancedGLAccountParams : IAdvancedGLAccountParams { }
    [ComImport, Guid("3C145380-3D4D-33CF-BDAE-D54FC7B182C8"), CoClass(typeof(AdvancedGLAccountReturnParamsClass))]
    public interface AdvancedGLAccountReturnParams : IAdvancedGLAccountReturnParams { }
    [ComImport, Guid("D13F657D-CC59-3F0D-9172-5FDA60E62FD9"), CoClass(typeof(AlertManagementClass))]
    public interface AlertManagement : IAlertManagement { }
    [ComImport, Guid("F12EA08E-080B-3136-A3E4-77A2A32811DF"), CoClass(typeof(AlertManagementDocumentClass))]
    public interface AlertManagementDocument : IAlertManagementDocument { }
    [ComImport, Guid("A3080472-AA31-3CD1-A293-073FBA1E78FD"), CoClass(typeof(AlertManagementDocumentsClass)), DefaultMember("Item")]
    public interface AlertManagementDocuments : IAlertManagementDocuments { }
    [ComImport, Guid("8E319A61-F863-3328-883A-3E18F5188F59"), CoClass(typeof(AlertManagementParamsClass))]
    public interface AlertManagementParams : IAlertManagementParams { }
    [ComImport, Guid("6EA0DDED-D0A0-31F5-B66B-3BB06BB822E3"), CoClass(typeof(AlertManagementParamsCollectionClass)), DefaultMember("Item")]
    public interface AlertManagementParamsCollection : IAlertManagementParamsCollection { }
    [ComImport, Guid("0D7B393B-E770-31F8-A0DD-12FAEFC197A0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ApprovalStage { }
    [ComImport, Guid("45F1F57F-BAF1-368A-9EF1-D4FBED1274E2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ApprovalStageParams { }
    [ComImport, Guid("FE7D538B-279C-3172-A6DC-D9B0B1374BB3"), CoClass(typeof(ApprovalStagesClass)), DefaultMember("Item")]
    public interface ApprovalStages : IApprovalStages { }
    [ComImport, Guid("0400FE65-A26E-3A5E-A113-F5D4FCBFE716"), CoClass(typeof(ApprovalStagesParamsClass)), DefaultMember("Item")]
    public interface ApprovalStagesParams : IApprovalStagesParams { }
    [ComImport, Guid("02165058-5DC8-33CF-966F-19910EAB6942"), CoClass(typeof(ApprovalStagesServiceClass))]
    public interface ApprovalStagesService : IApprovalStagesService { }
    [ComImport, Guid("61DB2AA8-659D-3CEC-863D-5B390C7FE5F6"), CoClass(typeof(ApprovalTemplateClass))]
    public interface ApprovalTemplate : IApprovalTemplate { }
    [ComImport, Guid("0542A7BA-8451-35D0-8D45-F100A891A286"), CoClass(typeof(ApprovalTemplateDocumentClass))]
    public interface ApprovalTemplateDocument : IApprovalTemplateDocument { }
    [ComImport, Guid("DB3AD186-26C5-3D14-8680-AB227CF00D27"), CoClass(typeof(ApprovalTemplateDocumentsClass)), DefaultMember("Item")]
    public interface ApprovalTemplateDocuments : IApprovalTemplateDocuments { }
    [ComImport, Guid("E66FBAE1-3586-34AD-8FF9-80754ABFA389"), CoClass(typeof(ApprovalTemplateParamsClass))]
    public interface ApprovalTemplateParams : IApprovalTemplateParams { }
    [ComImport, Guid("EA3ECE7C-B90C-3770-9094-A652514DED3C"), CoClass(typeof(ApprovalTemplateQueriesClass)), DefaultMember("Item")]
    public interface ApprovalTemplateQueries : IApprovalTemplateQueries { }
    [ComImport, Guid("1D3382B0-E26B-399B-857A-0152BFBE958E"), CoClass(typeof(ApprovalTemplateQueryClass))]
    public interface ApprovalTemplateQuery : IApprovalTemplateQuery { }
    [ComImport, Guid("B1F1D8BC-01D2-3B47-B53B-034810DA00D0"), CoClass(typeof(ApprovalTemplateStageClass))]
    public interface ApprovalTemplateStage : IApprovalTemplateStage { }
    [ComImport, Guid("8C51B4C8-6A22-31A0-ADD5-CCE2D719F4CE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ApprovalTemplateTerm { }
    [ComImport, Guid("BD238670-2AFB-3696-930E-FD9CC9530B6F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ApprovalTemplateUser : IApprovalTemplateUser { }
    [ComImport, Guid("8FA62279-4074-3F2A-9CED-864A8DB4A4B2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ApprovalTemplatesParams : IApprovalTemplatesParams { }
    [Guid("E3E6AA5C-56BC-351D-9EB0-A2A6BC58B48C")]
    public enum ApprovalTemplatesServiceDataInterfaces { }
    [ComImport, Guid("6A52F968-6AF7-36D3-A715-9A811443CA93"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface AssetClassLine : IAssetClassLine { }
    [ComImport, Guid("72C4D7A2-C4A4-3E8B-BCCE-28DA9F6780CF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BOEInstruction { }
    [ComImport, Guid("2354428A-B99D-34F9-9EDF-B571286D2D2E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BOEInstructionParams { }
    [ComImport, Guid("49DABF19-67B0-3074-BE0B-5B3133E5F9C8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BOEInstructionsParams { }
    [ComImport, Guid("1C609C82-C7BF-323C-83BD-A74266B5031B"), CoClass(typeof(BOEInstructionsServiceClass))]
    public interface BOEInstructionsService : IBOEInstructionsService { }
    [ComImport, Guid("75528043-61D3-3C8A-84C8-60F688C6860F"), CoClass(typeof(BOELineClass))]
    public interface BOELine : IBOELine { }
    [ComImport, Guid("446718C7-B2F4-35A6-86DF-42983EF0ECB8"), CoClass(typeof(BOELineParamsClass))]
    public interface BOELineParams : IBOELineParams { }
    [ComImport, Guid("C9161B5A-5E23-3880-A291-54767A3344CC"), CoClass(typeof(BOELinesClass)), DefaultMember("Item")]
    public interface BOELines : IBOELines { }
    [ComImport, Guid("E6745156-BCF2-3722-AF46-B625AF7D4DDA"), CoClass(typeof(BOELinesParamsClass)), DefaultMember("Item")]
    public interface BOELinesParams : IBOELinesParams { }
    [ComImport, Guid("B0D4242F-57F4-3244-A0CB-7F18A80D80F5"), CoClass(typeof(BOELinesServiceClass))]
    public interface BOELinesService : IBOELinesService { }
    [ComImport, Guid("28A9D295-E23C-399C-854E-8E6417A90BE9"), CoClass(typeof(BOEPortfolioClass))]
    public interface BOEPortfolio : IBOEPortfolio { }
    [ComImport, Guid("EDD6F41D-F057-39C8-AA81-C0EBB2FB2726"), CoClass(typeof(BOEPortfolioParamsClass))]
    public interface BOEPortfolioParams : IBOEPortfolioParams { }
    [ComImport, Guid("4A0A8805-893B-3EC9-917D-321E1FF5CB5D"), CoClass(typeof(BOEPortfoliosClass)), DefaultMember("Item")]
    public interface BOEPortfolios : IBOEPortfolios { }
    [ComImport, Guid("D369DE8D-1443-3E52-9626-8DEAA649F449"), CoClass(typeof(BOEPortfoliosParamsClass)), DefaultMember("Item")]
    public interface BOEPortfoliosParams : IBOEPortfoliosParams { }
    [ComImport, Guid("6EA27365-D9CA-37FA-ACCA-772AFB814CC8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BPCodes { }
    [ComImport, Guid("1331FBF1-B078-36E3-8A04-8722CB9115CD"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BankChargesAllocationCode { }
    [ComImport, Guid("9E4DC05D-297D-327F-A405-05BF5C6424E2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BankChargesAllocationCodeParams { }
    [ComImport, Guid("518248B6-8F17-31AC-A953-C23567059058"), CoClass(typeof(BankStatementsParamsClass))]
    public interface BankStatementsParams : IBankStatementsParams { }
    [ComImport, Guid("D6535E76-799B-3456-AC2D-728605073491"), CoClass(typeof(BankStatementsServiceClass))]
    public interface BankStatementsService : IBankStatementsService { }
    [ComImport, Guid("C5D4519F-9766-3570-A725-3625D812D357"), CoClass(typeof(BanksClass))]
    public interface Banks : IBanks { }
    [ComImport, Guid("19EC0E5E-687A-34E5-B5A3-A4AABDCC4F14"), CoClass(typeof(BarCodeClass))]
    public interface BarCode : IBarCode { }
    [ComImport, Guid("08D8F7BC-23EF-345F-A538-3F74CC4145B5"), CoClass(typeof(BarCodeParamsClass))]
    public interface BarCodeParams : IBarCodeParams { }
    [ComImport, Guid("F34C28C4-6398-3254-849D-1DBE92261BB6"), CoClass(typeof(BarCodeParamsCollectionClass))]
    public interface BarCodeParamsCollection : IBarCodeParamsCollection { }
    [ComImport, Guid("31CB2E5E-CB20-3D07-9B08-25DD417F515B"), CoClass(typeof(BarCodesServiceClass))]
    public interface BarCodesService : IBarCodesService { }
    [ComImport, Guid("1536BF84-2054-3BAC-A7F1-A336BA20F16B"), CoClass(typeof(BatchNumberDetailClass))]
    public interface BatchNumberDetail : IBatchNumberDetail { }
    [ComImport, Guid("8ECA76B7-098B-312A-A1F7-3889CA217165"), CoClass(typeof(BatchNumberDetailParamsClass))]
    public interface BatchNumberDetailParams : IBatchNumberDetailParams { }
    [ComImport, Guid("86E8F9F5-9636-33B9-B451-B1B03D0E257F"), CoClass(typeof(BatchNumberDetailsServiceClass))]
    public interface BatchNumberDetailsService : IBatchNumberDetailsService { }
    [ComImport, Guid("43EF14A3-5956-37B7-9CE0-7FEDC45AA67C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface Branch { }
    [ComImport, Guid("55DE114B-3219-3876-BE20-E2C3E2D2241E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BranchParams { }
    [ComImport, Guid("B101606C-B296-3AFF-BF6E-CE7AB956B1AF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface BranchesParams { }
    [ComImport, Guid("B977BE1C-3B78-3DE8-9427-D588357A7C2C"), CoClass(typeof(BranchesServiceClass))]
    public interface BranchesService : IBranchesService { }
    [ComImport, Guid("547AF491-3C07-322D-8BB6-C1178B12271B"), CoClass(typeof(BrazilBeverageIndexerClass))]
    public interface BrazilBeverageIndexer : IBrazilBeverageIndexer { }
    [ComImport, Guid("1806E160-14C3-392A-8274-579F047A0171"), CoClass(typeof(BrazilBeverageIndexerParamsClass))]
    public interface BrazilBeverageIndexerParams : IBrazilBeverageIndexerParams { }
    [ComImport, Guid("5050B9EC-4515-39E2-B3F5-58A82F6B1162"), CoClass(typeof(BrazilBeverageIndexersParamsClass)), DefaultMember("Item")]
    public interface BrazilBeverageIndexersParams : IBrazilBeverageIndexersParams { }
    [ComImport, Guid("B1C8E43C-1D48-3B2A-AB2C-BE1ACBC4004A"), CoClass(typeof(BrazilBeverageIndexersServiceClass))]
    public interface BrazilBeverageIndexersService : IBrazilBeverageIndexersService { }
    [ComImport, Guid("3C52A115-C711-38D7-A183-205563D4896F"), CoClass(typeof(BrazilFuelIndexerClass))]
    public interface BrazilFuelIndexer : IBrazilFuelIndexer { }
    [ComImport, Guid("E295873E-D97E-378E-B21F-885ADB016B7B"), CoClass(typeof(BrazilFuelIndexerParamsClass))]
    public interface BrazilFuelIndexerParams : IBrazilFuelIndexerParams { }
    [ComImport, Guid("09F2D06E-6BA8-3835-AEB8-946E4F79CC01"), CoClass(typeof(BrazilFuelIndexersParamsClass)), DefaultMember("Item")]
    public interface BrazilFuelIndexersParams : IBrazilFuelIndexersParams { }
    [ComImport, Guid("4294783C-C024-3ED7-BE91-2B9BAB6998FF"), CoClass(typeof(BrazilFuelIndexersServiceClass))]
    public interface BrazilFuelIndexersService : IBrazilFuelIndexersService { }
    [ComImport, Guid("65A1185A-403E-3EB5-A159-EB23444FFE0C"), CoClass(typeof(BusinessPartnerPropertyClass))]
    public interface BusinessPartnerProperty : IBusinessPartnerProperty { }
    [ComImport, Guid("21C2C3C0-6B64-331E-964D-0DC539671988"), CoClass(typeof(BusinessPartnerPropertyParamsClass))]
    public interface BusinessPartnerPropertyParams : IBusinessPartnerPropertyParams { }
    [ComImport, Guid("376E5E7C-580C-3968-B9EA-D28674A02BD3"), CoClass(typeof(BusinessPartnersServiceClass))]
    public interface BusinessPartnersService : IBusinessPartnersService { }
    [ComImport, Guid("A90EA0A8-2410-30CB-9E55-8B4770AFC0D5"), CoClass(typeof(BusinessPlaceIENumbersClass))]
    public interface BusinessPlaceIENumbers : IBusinessPlaceIENumbers { }
    [ComImport, Guid("3223E527-E61D-340B-A4B9-1D09B623EC3D"), CoClass(typeof(BusinessPlaceTributaryInfosClass))]
    public interface BusinessPlaceTributaryInfos : IBusinessPlaceTributaryInfos { }
    [ComImport, Guid("62F8E40C-7FE4-3637-A8F2-9CFC798F9199"), CoClass(typeof(BusinessPlacesClass))]
    public interface BusinessPlaces : IBusinessPlaces { }
    [ComImport, Guid("8C5958EC-43A7-337C-8F4C-D74187690CB8"), CoClass(typeof(CCDNumberClass))]
    public interface CCDNumber : ICCDNumber { }
    [ComImport, Guid("0BD1AF07-DE4D-3FF6-ABF1-249A825826F3"), CoClass(typeof(CCDNumbersClass))]
    public interface CCDNumbers : ICCDNumbers { }
    [ComImport, Guid("6514ED0F-54A1-30FC-AB03-BA51ACBC5E03"), CoClass(typeof(CallArgumentClass))]
    public interface CallArgument : ICallArgument { }
    [ComImport, Guid("7913A055-092C-38D9-AFAC-C12146F7EF05"), CoClass(typeof(CallArgumentsClass)), DefaultMember("Item")]
    public interface CallArguments : ICallArguments { }
    [ComImport, Guid("36A234D3-9D11-3CBA-A1ED-D8720290B023"), CoClass(typeof(CallMessageClass))]
    public interface CallMessage : ICallMessage { }
    [ComImport, Guid("37A2C427-85F4-375E-898B-D379DC717D43"), CoClass(typeof(CallMessageArgumentClass))]
    public interface CallMessageArgument : ICallMessageArgument { }
    [ComImport, Guid("DF2AE249-879C-3F06-AA93-705FF3B6A7C4"), CoClass(typeof(CallMessageArgumentsClass)), DefaultMember("Item")]
    public interface CallMessageArguments : ICallMessageArguments { }
    [ComImport, Guid("752F046B-65E7-36F6-8BE1-66AAA7B2CE00"), CoClass(typeof(CallMessagesClass)), DefaultMember("Item")]
    public interface CallMessages : ICallMessages { }
    [ComImport, Guid("5FBE2C59-8030-3B4A-967F-85495709FB25"), CoClass(typeof(CampaignClass))]
    public interface Campaign : ICampaign { }
    [ComImport, Guid("6073EA35-2616-3A1A-96F5-DB09C0C8F605"), CoClass(typeof(CampaignBusinessPartnerClass))]
    public interface CampaignBusinessPartner : ICampaignBusinessPartner { }
    [ComImport, Guid("3636495B-E36F-3178-9581-0A30A5BAF9DE"), CoClass(typeof(CampaignBusinessPartnersClass)), DefaultMember("Item")]
    public interface CampaignBusinessPartners : ICampaignBusinessPartners { }
    [ComImport, Guid("C503EE21-4560-3F31-885D-BB368F939F65"), CoClass(typeof(CampaignItemClass))]
    public interface CampaignItem : ICampaignItem { }
    [ComImport, Guid("FF9E99D0-F689-316D-8FBF-C1C22E290896"), CoClass(typeof(CampaignItemsClass)), DefaultMember("Item")]
    public interface CampaignItems : ICampaignItems { }
    [ComImport, Guid("654CD1AC-4ED7-3FDF-BF4C-3217B00D9A25"), CoClass(typeof(CampaignParamsClass))]
    public interface CampaignParams : ICampaignParams { }
    [ComImport, Guid("C491B15B-F30F-39C3-B30A-E0F3BBF0C0DC"), CoClass(typeof(CampaignPartnerClass))]
    public interface CampaignPartner : ICampaignPartner { }
    [ComImport, Guid("D60AC4A0-9ECA-35A3-A5D4-D4A604A0B50A"), CoClass(typeof(CampaignPartnersClass)), DefaultMember("Item")]
    public interface CampaignPartners : ICampaignPartners { }
    [ComImport, Guid("D9CBF378-63E1-34A2-A30A-CEB923F26914"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface CertificateSeries { }
    [ComImport, Guid("31FCD29B-408C-3446-932B-B4FAAA61F474"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface CertificateSeriesParams { }
    [ComImport, Guid("FD47C4A4-03D3-3F3E-90E7-164B517ABCED"), CoClass(typeof(CertificateSeriesParamsCollectionClass)), DefaultMember("Item")]
    public interface CertificateSeriesParamsCollection : ICertificateSeriesParamsCollection { }
    [ComImport, Guid("855A9231-53AE-327A-AAE0-183B2D80DF3D"), CoClass(typeof(CertificateSeriesServiceClass))]
    public interface CertificateSeriesService : ICertificateSeriesService { }
    [ComImport, Guid("A018929C-3926-3C7D-9162-DABC3899B1C2"), CoClass(typeof(ChangeLogDifferenceParamsClass))]
    public interface ChangeLogDifferenceParams : IChangeLogDifferenceParams { }
    [ComImport, Guid("30D921D4-48A6-39EF-8502-8FE397B96F0D"), CoClass(typeof(ChangeLogDifferencesParamsClass)), DefaultMember("Item")]
    public interface ChangeLogDifferencesParams : IChangeLogDifferencesParams { }
    [ComImport, Guid("A29ED049-E2AC-3016-AA4C-C4AA24777CE0"), CoClass(typeof(ChangeLogParamsClass))]
    public interface ChangeLogParams : IChangeLogParams { }
    [ComImport, Guid("796C2E79-4365-31C7-A829-82108250FB40"), CoClass(typeof(ChangeLogsParamsClass)), DefaultMember("Item")]
    public interface ChangeLogsParams : IChangeLogsParams { }
    [ComImport, Guid("53BBB969-9EAE-3D3F-9048-FFA53DB67073"), CoClass(typeof(ChangeLogsServiceClass))]
    public interface ChangeLogsService : IChangeLogsService { }
    [ComImport, Guid("39E767A1-7202-36A0-974C-6218AFDBA289"), CoClass(typeof(ChartOfAccountsClass))]
    public interface ChartOfAccounts : IChartOfAccounts { }
    [ComImport, Guid("E0244DBF-6AF5-3EE5-9C2E-5802252CCE2B"), CoClass(typeof(CheckLineClass))]
    public interface CheckLine : ICheckLine { }
    [ComImport, Guid("C31F5000-DDB8-34EC-AB9B-D3498B377489"), CoClass(typeof(CheckLineParamsClass))]
    public interface CheckLineParams : ICheckLineParams { }
    [ComImport, Guid("4F47D5D7-22BC-3B15-AE26-C7D533AD6999"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ColumnsPreferences { }
    [ComImport, Guid("42BAD34C-C7D0-3F10-8F32-887E7BE02EAE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ColumnsPreferencesParams { }
    [ComImport, Guid("A59AC570-342A-3469-8B8B-88C51DA7A66D"), CoClass(typeof(DataBrowserClass))]
    public interface DataBrowser : IDataBrowser { }
    [ComImport, Guid("A5C842DA-AC05-30A7-986C-3A0CF99D17AE"), CoClass(typeof(DataSensitiveStatusClass))]
    public interface DataSensitiveStatus : IDataSensitiveStatus { }
    [ComImport, Guid("68977472-804D-3C51-BF25-2C74EEE5AD06"), CoClass(typeof(DecimalDataClass))]
    public interface DecimalData : IDecimalData { }
    [ComImport, Guid("CABF36B0-4C41-3D2E-9B42-750636DB7328"), CoClass(typeof(DeductionTaxGroupsClass))]
    public interface DeductionTaxGroups : IDeductionTaxGroups { }
    [ComImport, Guid("95945211-5328-339B-B75A-FC3E6D5BD13F"), CoClass(typeof(DeductionTaxHierarchiesClass))]
    public interface DeductionTaxHierarchies : IDeductionTaxHierarchies { }
    [ComImport, Guid("31E3A4BF-A3DF-37E4-8AE2-9FAD1A9DB760"), CoClass(typeof(DeductionTaxHierarchies_LinesClass))]
    public interface DeductionTaxHierarchies_Lines : IDeductionTaxHierarchies_Lines { }
    [ComImport, Guid("5FE0053D-B1A2-3C32-8C7D-EE14AD6FE210"), CoClass(typeof(DeductionTaxSubGroupClass))]
    public interface DeductionTaxSubGroup : IDeductionTaxSubGroup { }
    [ComImport, Guid("A5ACF450-718D-3DD3-AE2E-FA6177291354"), CoClass(typeof(DeductionTaxSubGroupParamsClass))]
    public interface DeductionTaxSubGroupParams : IDeductionTaxSubGroupParams { }
    [ComImport, Guid("34E4DA98-15E6-3903-AE14-44E49698B448"), CoClass(typeof(DeductionTaxSubGroupsParamsClass)), DefaultMember("Item")]
    public interface DeductionTaxSubGroupsParams : IDeductionTaxSubGroupsParams { }
    [ComImport, Guid("1E05BF38-AEF1-3CD4-ABDD-9189A82B0E1E"), CoClass(typeof(DeductionTaxSubGroupsServiceClass))]
    public interface DeductionTaxSubGroupsService : IDeductionTaxSubGroupsService { }
    [ComImport, Guid("176EF84F-8862-306B-910B-75B41217E329"), CoClass(typeof(DefaultCreditCardsClass))]
    public interface DefaultCreditCards : IDefaultCreditCards { }
    [ComImport, Guid("9F40BA2B-795E-36B0-A638-0D329765C9FD"), CoClass(typeof(DefaultDocumentsClass))]
    public interface DefaultDocuments : IDefaultDocuments { }
    [ComImport, Guid("EEF52AE6-EA81-3B8F-8D9B-77DDDBDCA349"), CoClass(typeof(DefaultElectronicSeriesParamsClass))]
    public interface DefaultElectronicSeriesParams : IDefaultElectronicSeriesParams { }
    [ComImport, Guid("EF6A7E91-AA18-323B-A22F-7368C9C2BB96"), CoClass(typeof(DefaultPTICodesClass))]
    public interface DefaultPTICodes : IDefaultPTICodes { }
    [ComImport, Guid("09114793-ABD0-3E98-B83E-BA9E9363B773"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DefaultReportParams { }
    [ComImport, Guid("67AE21A5-4BA0-3567-A800-09C92CFFA620"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DepreciationArea { }
    [ComImport, Guid("5D221B27-32C1-3DBA-AE81-CCA0272E1CC8"), CoClass(typeof(DepreciationAreaParamsClass))]
    public interface DepreciationAreaParams : IDepreciationAreaParams { }
    [ComImport, Guid("E72AFDDC-0C5C-3317-B2A7-986CEB173433"), CoClass(typeof(DepreciationAreaParamsCollectionClass)), DefaultMember("Item")]
    public interface DepreciationAreaParamsCollection : IDepreciationAreaParamsCollection { }
    [ComImport, Guid("30D8491B-0689-3FC7-B679-8366518E2B65"), CoClass(typeof(DepreciationAreasServiceClass))]
    public interface DepreciationAreasService : IDepreciationAreasService { }
    [ComImport, Guid("911D74F4-8D66-34CE-8A12-EC20F54FF0A1"), CoClass(typeof(DepreciationLevelClass))]
    public interface DepreciationLevel : IDepreciationLevel { }
    [ComImport, Guid("4CB4CA6D-B19F-3CA9-B9A0-E644FD54866A"), CoClass(typeof(DepreciationLevelCollectionClass)), DefaultMember("Item")]
    public interface DepreciationLevelCollection : IDepreciationLevelCollection { }
    [ComImport, Guid("847C88A9-BEE1-3F88-BA99-E54C3BD5C6D0"), CoClass(typeof(DepreciationTypeClass))]
    public interface DepreciationType : IDepreciationType { }
    [ComImport, Guid("0AF0FF5D-3456-33EA-BA47-211851CDA539"), CoClass(typeof(DepreciationTypeParamsClass))]
    public interface DepreciationTypeParams : IDepreciationTypeParams { }
    [ComImport, Guid("3DE56E3B-98A0-36F6-B28F-EA92A434DB7D"), CoClass(typeof(DepreciationTypeParamsCollectionClass)), DefaultMember("Item")]
    public interface DepreciationTypeParamsCollection : IDepreciationTypeParamsCollection { }
    [ComImport, Guid("148AFE0E-E7DE-3294-A267-255E21FAF0E9"), CoClass(typeof(DepreciationTypePoolClass))]
    public interface DepreciationTypePool : IDepreciationTypePool { }
    [ComImport, Guid("4BCCCD08-D453-350F-B8C8-AAF3E6165B5E"), CoClass(typeof(DepreciationTypePoolParamsClass))]
    public interface DepreciationTypePoolParams : IDepreciationTypePoolParams { }
    [ComImport, Guid("192CD138-2D1D-3EC0-B689-649D1C24D429"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DepreciationTypePoolParamsCollection : IDepreciationTypePoolParamsCollection { }
    [Guid("1C728C72-3B0C-3F2C-AE08-4D5A65E3995D")]
    public enum DepreciationTypePoolsServiceDataInterfaces { }
    [Guid("30B5D83B-A364-3F66-BD14-5AE22CACA2E6")]
    public enum DepreciationTypesServiceDataInterfaces { }
    [ComImport, Guid("85CC4355-B292-3144-92DF-97550E0E3177"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DeterminationCriteria : IDeterminationCriteria { }
    [ComImport, Guid("DE55F87D-8640-3412-9619-2E2F6EE42FF9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DeterminationCriteriaParams : IDeterminationCriteriaParams { }
    [ComImport, Guid("E5A0C6F2-4DC0-3534-888B-E4808EA44A7D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DeterminationCriteriaParamsCollection : IDeterminationCriteriaParamsCollection { }
    [Guid("8D2585DB-1F13-3C51-8BE5-6DF7BE22CBF3")]
    public enum DeterminationCriteriasServiceDataInterfaces { }
    [ComImport, Guid("14D80DA1-179A-3904-B3DF-32815B9BC438"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface Dimension { }
    [ComImport, Guid("4FE3D706-7833-3A1C-AA07-E2A3D9F70BA0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DimensionParams { }
    [ComImport, Guid("0023BFA9-4DDB-3504-B816-19FAFAE98997"), CoClass(typeof(DimensionsParamsClass)), DefaultMember("Item")]
    public interface DimensionsParams : IDimensionsParams { }
    [ComImport, Guid("450BB2FD-5870-37F1-B22C-B8EE3E6C1AA9"), CoClass(typeof(DimensionsServiceClass))]
    public interface DimensionsService : IDimensionsService { }
    [ComImport, Guid("A6604901-3923-3307-8AA5-F7CCD7C153BB"), CoClass(typeof(DiscountGroupLineClass))]
    public interface DiscountGroupLine : IDiscountGroupLine { }
    [ComImport, Guid("112D3FA6-A8F3-34C8-A952-04AF04F75EA3"), CoClass(typeof(DiscountGroupLineCollectionClass)), DefaultMember("Item")]
    public interface DiscountGroupLineCollection : IDiscountGroupLineCollection { }
    [ComImport, Guid("25071C57-C755-3A69-8492-0B331198475A"), CoClass(typeof(DiscountGroupsClass))]
    public interface DiscountGroups : IDiscountGroups { }
    [ComImport, Guid("8028230E-658D-3A40-94F0-5E35D91DB110"), CoClass(typeof(DiscountLineClass))]
    public interface DiscountLine : IDiscountLine { }
    [ComImport, Guid("D9217FC6-7B7E-37A8-A764-D8594DF29168"), CoClass(typeof(DiscountLinesClass)), DefaultMember("Item")]
    public interface DiscountLines : IDiscountLines { }
    [ComImport, Guid("5DCB591E-BE7C-3299-906C-8F3A3322FA71"), CoClass(typeof(DistributionRuleClass))]
    public interface DistributionRule : IDistributionRule { }
    [ComImport, Guid("1A7D098B-E62E-3C7F-A7BA-4A2305CA3A66"), CoClass(typeof(DistributionRuleLineClass))]
    public interface DistributionRuleLine : IDistributionRuleLine { }
    [ComImport, Guid("0AC77A60-7DC3-3782-B0BF-870C5C7F6701"), CoClass(typeof(DistributionRuleLinesClass)), DefaultMember("Item")]
    public interface DistributionRuleLines : IDistributionRuleLines { }
    [ComImport, Guid("10166A4D-C170-3A61-BD27-18BDB16912FC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DocumentChangeMenuName { }
    [ComImport, Guid("37F3A013-99F9-38E1-B39C-99460A598929"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DocumentSeriesParams { }
    [ComImport, Guid("8A1C82DA-20C2-3B10-8063-AA5AF887157E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DocumentSeriesUserParams { }
    [ComImport, Guid("991237D1-5863-3F27-BE25-2FFAD8ED9989"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface DocumentTypeParams { }
    [ComImport, Guid("3A234513-C216-326C-A1C8-14F115FD1541"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EcmAction { }
    [ComImport, Guid("84C7CC94-9014-3F3A-851D-419C2E350776"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EcmActionDocParams { }
    [ComImport, Guid("0DFE8ADA-7E23-3458-A5BD-793A694CDDF3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EcmActionLog { }
    [ComImport, Guid("DF5ABA66-1914-374D-B99D-F43C259B23D3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EcmActionLogCollection { }
    [ComImport, Guid("ACECF4AA-54D2-3DAD-911F-1C30A6DBF59F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EcmActionLogParams { }
    [ComImport, Guid("E0CCF650-DFAC-3E60-B78D-03192B9B63DF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EcmActionParams { }
    [ComImport, Guid("83036A5B-B755-3A1D-88A7-5CBDAF6C82D5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EmailGroupParams : IEmailGroupParams { }
    [ComImport, Guid("2B552C40-F826-377A-9E33-52F42661AE6E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EmailGroupParamsCollection : IEmailGroupParamsCollection { }
    [Guid("25327A3B-2E2C-36D0-BE8E-EBA884419E58")]
    public enum EmailGroupsServiceDataInterfaces { }
    [ComImport, Guid("2D963745-F5E8-371A-9B43-DF5063516569"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EmployeeFullNamesParams { }
    [ComImport, Guid("DD6E3BAC-0B33-3996-B25E-A5976922A4FB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface EmployeeIDTypeParams : IEmployeeIDTypeParams { }
    [ComImport, Guid("00313034-1648-39E0-BF4C-5F990A73F54C"), CoClass(typeof(EmployeePositionClass))]
    public interface EmployeePosition : IEmployeePosition { }
    [ComImport, Guid("35C168C2-981B-3AC1-8302-2E9373B50D0B"), CoClass(typeof(EmployeePositionParamsClass))]
    public interface EmployeePositionParams : IEmployeePositionParams { }
    [ComImport, Guid("07C1AED3-C24A-3751-8D87-3612301069F0"), CoClass(typeof(EmployeePositionParamsCollectionClass)), DefaultMember("Item")]
    public interface EmployeePositionParamsCollection : IEmployeePositionParamsCollection { }
    [ComImport, Guid("63D94F50-B818-3EB4-BFCB-CDC7B61F59F6"), CoClass(typeof(EmployeePositionServiceClass))]
    public interface EmployeePositionService : IEmployeePositionService { }
    [ComImport, Guid("CB0A3A76-4765-39A4-87E4-58E4521A8167"), CoClass(typeof(EmployeePrevEmpoymentInfoClass))]
    public interface EmployeePrevEmpoymentInfo : IEmployeePrevEmpoymentInfo { }
    [ComImport, Guid("5E56C456-4978-3943-8441-5F7F4F5C6A38"), CoClass(typeof(EmployeeReviewsInfoClass))]
    public interface EmployeeReviewsInfo : IEmployeeReviewsInfo { }
    [ComImport, Guid("42C12668-704F-3D29-A3E6-4206A18018DB"), CoClass(typeof(EmployeeRoleSetupClass))]
    public interface EmployeeRoleSetup : IEmployeeRoleSetup { }
    [ComImport, Guid("075B02C1-2810-3855-99A7-CCE91F2F0A4A"), CoClass(typeof(EmployeeRoleSetupParamsClass))]
    public interface EmployeeRoleSetupParams : IEmployeeRoleSetupParams { }
    [ComImport, Guid("7C891FCB-C4A2-36B0-860E-95A23EFA1D5F"), CoClass(typeof(EmployeeRoleSetupParamsCollectionClass)), DefaultMember("Item")]
    public interface EmployeeRoleSetupParamsCollection : IEmployeeRoleSetupParamsCollection { }
    [ComImport, Guid("020F65C7-31E5-3D81-8758-F55A0B5CD1E8"), CoClass(typeof(EmployeeRolesInfoClass))]
    public interface EmployeeRolesInfo : IEmployeeRolesInfo { }
    [ComImport, Guid("7CB5FDEA-6D8D-3960-93E8-B9EAD6040DCA"), CoClass(typeof(EmployeeRolesSetupServiceClass))]
    public interface EmployeeRolesSetupService : IEmployeeRolesSetupService { }
    [ComImport, Guid("4FD7B6D0-69B4-3609-BAF1-BC96ADDB6B98"), CoClass(typeof(EmployeeSavingsPaymentInfoClass))]
    public interface EmployeeSavingsPaymentInfo : IEmployeeSavingsPaymentInfo { }
    [ComImport, Guid("A9C33668-F08F-3077-9673-BF662E8281B8"), CoClass(typeof(EmployeeStatusClass))]
    public interface EmployeeStatus : IEmployeeStatus { }
    [ComImport, Guid("E3CE2062-BD9D-36A2-9E11-58E4BD13F252"), CoClass(typeof(EmployeeStatusParamsClass))]
    public interface EmployeeStatusParams : IEmployeeStatusParams { }
    [ComImport, Guid("8F78823F-A6A2-3487-8287-5A3E06699432"), CoClass(typeof(EmployeeStatusParamsCollectionClass)), DefaultMember("Item")]
    public interface EmployeeStatusParamsCollection : IEmployeeStatusParamsCollection { }
    [ComImport, Guid("2C2A3B98-2BB3-37E1-AF52-7F5E93BB7B05"), CoClass(typeof(EmployeeStatusServiceClass))]
    public interface EmployeeStatusService : IEmployeeStatusService { }
    [ComImport, Guid("5AA74365-ADD2-36DE-B62A-4BD303B591DD"), CoClass(typeof(EmployeeTransferClass))]
    public interface EmployeeTransfer : IEmployeeTransfer { }
    [ComImport, Guid("C95A68D7-09ED-3930-A4BD-B2118064B4AC"), CoClass(typeof(EmployeeTransferDetailClass))]
    public interface EmployeeTransferDetail : IEmployeeTransferDetail { }
    [ComImport, Guid("CAA80FA6-936F-3B16-9BEE-F65A6C7046A3"), CoClass(typeof(EmployeeTransferDetailsClass)), DefaultMember("Item")]
    public interface EmployeeTransferDetails : IEmployeeTransferDetails { }
    [ComImport, Guid("0B38CB2E-5D9C-3FB6-9373-2F71CE24DB0B"), CoClass(typeof(EmployeeTransferParamsClass))]
    public interface EmployeeTransferParams : IEmployeeTransferParams { }
    [ComImport, Guid("85E17656-395F-3AC7-B433-EAE48A649AF9"), CoClass(typeof(EmployeeTransfersParamsClass)), DefaultMember("Item")]
    public interface EmployeeTransfersParams : IEmployeeTransfersParams { }
    [ComImport, Guid("193AD103-FECC-3F1D-B538-3D1DF096139D"), CoClass(typeof(EmployeeTransfersServiceClass))]
    public interface EmployeeTransfersService : IEmployeeTransfersService { }
    [ComImport, Guid("1AA3E213-1BB5-38E9-8C01-B29E8AF0C0FE"), CoClass(typeof(EmployeesInfoClass))]
    public interface EmployeesInfo : IEmployeesInfo { }
    [ComImport, Guid("C00FC839-C89C-3A7A-BC2C-2AB1B0B07DDC"), CoClass(typeof(EnhancedDiscountGroupClass))]
    public interface EnhancedDiscountGroup : IEnhancedDiscountGroup { }
    [ComImport, Guid("CC75C03B-8A67-3BB8-A973-24BC995BC18D"), CoClass(typeof(EnhancedDiscountGroupCollectionParamsClass)), DefaultMember("Item")]
    public interface EnhancedDiscountGroupCollectionParams : IEnhancedDiscountGroupCollectionParams { }
    [ComImport, Guid("B310CDA5-FB14-39DC-B19E-F1363527E004"), CoClass(typeof(EnhancedDiscountGroupParamsClass))]
    public interface EnhancedDiscountGroupParams : IEnhancedDiscountGroupParams { }
    [ComImport, Guid("51B9C588-8F75-36E4-90F2-92C8E2D62D5E"), CoClass(typeof(EnhancedDiscountGroupsServiceClass))]
    public interface EnhancedDiscountGroupsService : IEnhancedDiscountGroupsService { }
    [ComImport, Guid("823BE005-372B-3B20-9C1C-7F49273DF7EE"), CoClass(typeof(ExpenseTypeDataClass))]
    public interface ExpenseTypeData : IExpenseTypeData { }
    [ComImport, Guid("04257A68-CD49-3DF2-AD49-1BA8192CC105"), CoClass(typeof(ExpenseTypeParamsClass))]
    public interface ExpenseTypeParams : IExpenseTypeParams { }
    [ComImport, Guid("16BD23EF-0048-3E7A-B80C-DE4FD1D1378D"), CoClass(typeof(ExpenseTypeServiceClass))]
    public interface ExpenseTypeService : IExpenseTypeService { }
    [ComImport, Guid("026FDC69-C761-3A97-8397-02DCF574837A"), CoClass(typeof(ExtendedTranslationClass))]
    public interface ExtendedTranslation : IExtendedTranslation { }
    [ComImport, Guid("3F786109-9E23-30D3-A7B7-E8D8E3775628"), CoClass(typeof(ExtendedTranslationParamsClass))]
    public interface ExtendedTranslationParams : IExtendedTranslationParams { }
    [ComImport, Guid("609AE550-601A-34CA-921F-4A7ADB191248"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ExtendedTranslation_ItemLine : IExtendedTranslation_ItemLine { }
    [ComImport, Guid("149B1AF7-766C-3585-801C-364893332320"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface FinancePeriod { }
    [ComImport, Guid("3284E3B1-3782-3135-B57D-49C4EDB41100"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface FinancialYear : IFinancialYear { }
    [ComImport, Guid("2B7FA711-F1F3-3948-A0D2-6D91607C3C18"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface FinancialYearParams : IFinancialYearParams { }
    [ComImport, Guid("D2D5D0D2-0ED5-34BB-8BC7-46B7BA9022DD"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface FinancialYearsParams : IFinancialYearsParams { }
    [Guid("53F4EB04-AAA7-3E56-8C74-D32E6A81BA56")]
    public enum FinancialYearsServiceDataInterfaces { }
    [ComImport, Guid("612AE13C-291F-359C-831F-A87596A2E263"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface FiscalPrinter : IFiscalPrinter { }
    [ComImport, Guid("02285A6A-5975-361D-A0E3-FDD0FF86626E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface FiscalPrinterParams : IFiscalPrinterParams { }
    [ComImport, Guid("C7DAF222-0B1E-38E7-85F8-C46722FBA06C"), CoClass(typeof(FiscalPrinterServiceClass))]
    public interface FiscalPrinterService : IFiscalPrinterService { }
    [ComImport, Guid("42A9BD0F-1A92-3EA6-AE4E-DB57D3155401"), CoClass(typeof(FiscalPrintersParamsClass)), DefaultMember("Item")]
    public interface FiscalPrintersParams : IFiscalPrintersParams { }
    [ComImport, Guid("9AC118C6-EDEF-3850-B64D-14EEA60CF45C"), CoClass(typeof(FixedAssetEndBalanceClass))]
    public interface FixedAssetEndBalance : IFixedAssetEndBalance { }
    [ComImport, Guid("961D15FE-6877-37B2-86C0-803D85A410E7"), CoClass(typeof(FixedAssetItemsServiceClass))]
    public interface FixedAssetItemsService : IFixedAssetItemsService { }
    [ComImport, Guid("A528BDCE-51FC-3B5D-B9BF-A9B5197EC00A"), CoClass(typeof(FixedAssetValuesClass))]
    public interface FixedAssetValues : IFixedAssetValues { }
    [ComImport, Guid("1057BF38-28DB-31C1-8363-E0C706F56891"), CoClass(typeof(FixedAssetValuesParamsClass))]
    public interface FixedAssetValuesParams : IFixedAssetValuesParams { }
    [ComImport, Guid("1E6582E5-186F-3BBC-91F6-FAFC2C4EBC3C"), CoClass(typeof(FixedAssetValuesParamsCollectionClass)), DefaultMember("Item")]
    public interface FixedAssetValuesParamsCollection : IFixedAssetValuesParamsCollection { }
    [ComImport, Guid("23639103-AB9D-3F4A-B7D6-34D838D87275"), CoClass(typeof(FormPreferencesServiceClass))]
    public interface FormPreferencesService : IFormPreferencesService { }
    [ComImport, Guid("CB74E1B4-0792-37D8-B4C3-AA1CE480AF64"), CoClass(typeof(FormattedSearchesClass))]
    public interface FormattedSearches : IFormattedSearches { }
    [ComImport, Guid("72BA02D4-B9CD-3FE2-99C7-89B1209B9DD3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface GetChangeLogParams { }
    [ComImport, Guid("BE46FA69-7926-33CF-A274-56EE5661496D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IActivityStatus { }
    [ComImport, Guid("21D74662-8C2C-3FBF-9386-8018516A77DA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IActivityTypes { }
    [ComImport, Guid("67B35481-7846-3898-B9F1-04E5E986ECE7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAdditionalExpenses { }
    [ComImport, Guid("0245C279-2C26-3970-BD57-ABFDA8D13154"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAdminInfo { }
    [ComImport, Guid("22BDF4DF-D386-3BC7-9055-889915D89C31"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAdvancedGLAccountParams { }
    [ComImport, Guid("3105DE55-A2E5-317D-ADB1-1D781700410D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAdvancedGLAccountReturnParams { }
    [ComImport, Guid("063CF09C-405D-3B8C-AA82-1EA130248A8C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAlertManagement { }
    [ComImport, Guid("8198B9CB-FE50-3991-A311-71A235D1F47C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAlertManagementDocument { }
    [ComImport, Guid("1FB0C2C2-7599-33BE-B826-E87B88222182"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAlertManagementDocuments { }
    [ComImport, Guid("0E047B9A-CE3C-387C-8D06-5AE7AF406D16"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAlertManagementParams { }
    [ComImport, Guid("C6EDACCC-1F2C-305A-9744-9080019F5658"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAlertManagementParamsCollection { }
    [ComImport, Guid("A391662C-5C17-3962-B206-52D9F472FD60"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalStages { }
    [ComImport, Guid("D671FE95-320F-3428-B89C-52A094300F7D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalStagesParams { }
    [ComImport, Guid("2EA7AD35-EE37-314C-89DE-3F19CBC70DA2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalStagesService { }
    [ComImport, Guid("1BE73580-E314-3FF7-8D98-396C56F5C7AB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalTemplate { }
    [ComImport, Guid("B476B45B-AC2B-3D06-9008-A15243A16AF2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalTemplateDocument { }
    [ComImport, Guid("12278637-345C-35D4-BE25-EDCCC54DFC79"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalTemplateDocuments { }
    [ComImport, Guid("5A8BC40B-239F-310A-B2FB-A4A24A9C21C5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalTemplateParams { }
    [ComImport, Guid("81F654CD-B6E1-3C78-9365-EEB30DB5500F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalTemplateQueries { }
    [ComImport, Guid("00C33AB6-0C17-3108-9E1B-47A7C669B6DC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalTemplateQuery { }
    [ComImport, Guid("23D9A0E6-97E3-3B35-A550-92A2C123B731"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IApprovalTemplateStage { }
    [ComImport, Guid("26EBC37E-B5A2-3CF9-905F-5CC3B51C00E5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOEInstructionsService { }
    [ComImport, Guid("14586C28-4EC6-3F79-83A9-199DB73F77AF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOELine { }
    [ComImport, Guid("BD7F9478-EF47-3ED1-AD46-4D8AEC9D6482"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOELineParams { }
    [ComImport, Guid("B4431E31-15C2-3D4F-9788-3D8E376A06E0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOELines { }
    [ComImport, Guid("BA080553-6F2D-3063-BAFD-9A75B2BCFCB4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOELinesParams { }
    [ComImport, Guid("E90AFBF8-19D7-3817-9DBF-59F3E26F3F84"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOELinesService { }
    [ComImport, Guid("E95C4BD3-51F0-3B20-B2C5-50BAB948D4F1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOEPortfolio { }
    [ComImport, Guid("8125EB12-EF08-3D77-9597-90FD7121EFA4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOEPortfolioParams { }
    [ComImport, Guid("CAC4FFF8-EB03-36F1-BF86-625A7DB8FD16"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOEPortfolios { }
    [ComImport, Guid("F8D73835-A6B6-3F76-B01A-59EED7301CD6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBOEPortfoliosParams { }
    [ComImport, Guid("6795E079-17AD-38D4-98CD-0D202D641D67"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankChargesAllocationCodesParams { }
    [ComImport, Guid("62FD9AB2-1619-3FD1-BF56-D39DA864D76B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankChargesAllocationCodesService { }
    [ComImport, Guid("D6E6FB1B-B3DF-3F07-80E3-6EDC513B501A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankPages { }
    [ComImport, Guid("B9269E2F-2B77-360F-892B-D239A604D8EB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatement { }
    [ComImport, Guid("C52E25A2-4497-3F77-B987-5F3BBA9CC4D7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatementParams { }
    [ComImport, Guid("6955D423-4D32-361A-A0B2-ADEED6480CBB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatementRow { }
    [ComImport, Guid("15C0F80F-D98F-37E0-B269-BBDE8941CF67"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatementRows { }
    [ComImport, Guid("729FF6AA-D850-3A43-B7BF-95836BA47A20"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatements { }
    [ComImport, Guid("CB268E6C-61B3-327D-B9E9-12F4CD9684E4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatementsFilter { }
    [ComImport, Guid("489F9371-E930-390E-8CA7-A2D3EE332BEA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatementsImportFile { }
    [ComImport, Guid("4F1011D1-E8AF-3E26-8BA2-A2A28CFCAF5F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatementsParams { }
    [ComImport, Guid("04773EA6-4FD5-3F1B-98D5-517289121147"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBankStatementsService { }
    [ComImport, Guid("FCD07080-F932-347E-9E3A-A3D0D035D651"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBanks { }
    [ComImport, Guid("FFBFFC33-CFC8-3C5B-83EF-0172B27D80C6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBarCode { }
    [ComImport, Guid("7EB1F10F-226D-3814-8D88-D611198D6BFA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBarCodeParams { }
    [ComImport, Guid("374CFA2E-AEE9-363C-8E72-9EFB809059B4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBarCodeParamsCollection { }
    [ComImport, Guid("A81A1D14-7BDD-3186-9B52-DB52C7889410"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBarCodesService { }
    [ComImport, Guid("D806ADEB-F8B1-3E87-90D5-70C822050F4F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBatchNumberDetail { }
    [ComImport, Guid("192FF1DF-D203-3ABC-9A0B-C190D97269AE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBatchNumberDetailParams { }
    [ComImport, Guid("BF10B940-6639-3F4B-8BF0-6788A8312679"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBatchNumberDetailsService { }
    [ComImport, Guid("BD456EFE-26A1-3201-A9D2-46C7E7F579D7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBranchesService { }
    [ComImport, Guid("685E1A48-A975-300A-A47E-A3DDB301D210"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilBeverageIndexer { }
    [ComImport, Guid("9C45DA7F-F31C-3AA2-810B-79D7578935E0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilBeverageIndexerParams { }
    [ComImport, Guid("9FFF59CE-23AF-34EA-8973-F2F6517A6AF9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilBeverageIndexersParams { }
    [ComImport, Guid("4193C568-E6A2-3246-BABD-5EF824A3F693"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilBeverageIndexersService { }
    [ComImport, Guid("81ED0C46-E114-3DF4-BEE7-C619E65D3225"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilFuelIndexer { }
    [ComImport, Guid("4EC3FA23-3899-323D-8EC3-D95CDD978BD2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilFuelIndexerParams { }
    [ComImport, Guid("033FFEA2-7C87-3A0C-94CE-0500871A1F2D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilFuelIndexersParams { }
    [ComImport, Guid("B7BA3F71-7147-3CD7-A218-C2DC37420884"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBrazilFuelIndexersService { }
    [ComImport, Guid("6B8A5205-8DE9-3DF3-BE1A-5BCACC0427B6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBusinessPartnerProperty { }
    [ComImport, Guid("DEBF8BF7-7889-3ECE-A482-3BFBA16AD1A1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBusinessPartnerPropertyParams { }
    [ComImport, Guid("8D53500E-5AAC-3F4C-8AB9-6A73FDD2EC96"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBusinessPartnersService { }
    [ComImport, Guid("E87CF0A6-1AE0-32FA-9185-EC1042F3D265"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBusinessPlaceIENumbers { }
    [ComImport, Guid("3B9FDEDB-0DCB-31EC-A59B-6FA8C4BC5878"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBusinessPlaceTributaryInfos { }
    [ComImport, Guid("D941F100-8D28-3939-AA41-DBBBCAC2D760"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IBusinessPlaces { }
    [ComImport, Guid("FBC7F51D-7163-3B5A-A114-D9E1118E1FD0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICCDNumber { }
    [ComImport, Guid("C9CE96AE-6A7D-36EC-9F80-512895202AC4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICCDNumbers { }
    [ComImport, Guid("B63788E5-C98E-3105-A709-ABD977E442CB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICallArgument { }
    [ComImport, Guid("4D9C5D4D-3813-34E9-8683-4AF650905977"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICallArguments { }
    [ComImport, Guid("12744EFB-8906-30BF-B509-19FC3C958D6A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICallMessage { }
    [ComImport, Guid("D003C7B4-9C3C-3118-AEAE-D95A42F8590D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICallMessageArgument { }
    [ComImport, Guid("FA1D6A0A-CF62-3E9A-ABE0-4F4320331899"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICallMessageArguments { }
    [ComImport, Guid("8438F70A-E64D-36F5-8E5A-90B7B108FE94"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICallMessages { }
    [ComImport, Guid("A80B3181-5F5D-33E2-BF87-E8659F02EF3F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaign { }
    [ComImport, Guid("5CEF75C3-18B7-3133-8483-5770A2A8B5CE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaignBusinessPartner { }
    [ComImport, Guid("D0DA1DEB-728F-3219-A0AD-9D7F7109045E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaignBusinessPartners { }
    [ComImport, Guid("16A2086F-3C33-39C6-8F42-FE8DB86347F1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaignItem { }
    [ComImport, Guid("B4DB57EE-5CEF-3390-AC3C-F40063F268BB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaignItems { }
    [ComImport, Guid("85B407EC-48C8-3E0C-9021-BF5FAAFAA54C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaignParams { }
    [ComImport, Guid("4864A42A-070C-3806-80C3-1E4816ADCFCF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaignPartner { }
    [ComImport, Guid("9C36E09E-09AE-31C6-A260-6308D42CD1A0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICampaignPartners { }
    [ComImport, Guid("BDBF5038-5FC5-3A49-BC9A-EA50F00372BE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICertificateSeriesParamsCollection { }
    [ComImport, Guid("86CF87DC-BE07-3085-B479-99FFE21DDFED"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICertificateSeriesService { }
    [ComImport, Guid("2CDFB857-66E1-36CB-8B11-D8F3E2A262A2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IChangeLogDifferenceParams { }
    [ComImport, Guid("FF1F3FC6-4AB3-396D-ABC4-274DB6064F28"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IChangeLogDifferencesParams { }
    [ComImport, Guid("EB340D2F-0C74-3BAA-8999-B6DD890F49BB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IChangeLogParams { }
    [ComImport, Guid("F5E8429E-A338-302C-A4FB-D5E65145E865"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IChangeLogsParams { }
    [ComImport, Guid("DE38D251-AEFA-3474-A873-091FEB613FFA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IChangeLogsService { }
    [ComImport, Guid("7B5ABCF6-61FD-3BA6-912F-C11595E125C3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IChartOfAccounts { }
    [ComImport, Guid("192D0DD3-31FF-3057-A1CE-872E52D47D14"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICheckLine { }
    [ComImport, Guid("F954542C-C0B3-3E44-A95F-4BC3BE9B1AB4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ICheckLineParams { }
    [ComImport, Guid("4877A7AF-863A-3E09-9055-F69BD0760346"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDataBrowser { }
    [ComImport, Guid("FB3AB717-1330-3E23-87A6-24A0D88DB826"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDataSensitiveStatus { }
    [ComImport, Guid("ED2584E5-6E7B-349C-A508-AF528C62DFB2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDecimalData { }
    [ComImport, Guid("576313C2-9F91-3FC9-B735-933AC1B837E0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDeductionTaxGroups { }
    [ComImport, Guid("D8B1DB3D-D40C-316C-9F8D-758615039EB7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDeductionTaxHierarchies { }
    [ComImport, Guid("785A1E9D-749C-3553-B3BA-74FD2722609E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDeductionTaxHierarchies_Lines { }
    [ComImport, Guid("38168A9B-E7EF-3824-AA64-1010240D92CB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDeductionTaxSubGroup { }
    [ComImport, Guid("F59311B4-BF73-3562-96C3-C1D34F5A9C35"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDeductionTaxSubGroupParams { }
    [ComImport, Guid("C2F20CB5-3FE3-377B-99FA-1AAC76CF51BB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDeductionTaxSubGroupsParams { }
    [ComImport, Guid("BCEBB22B-4561-3931-B43A-2C43BB5D2BDE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDeductionTaxSubGroupsService { }
    [ComImport, Guid("B9053227-705D-3DEA-A5A5-ACDC7B3211AE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDefaultCreditCards { }
    [ComImport, Guid("AA6D3B6D-8996-3791-9F6A-872F9B55CFA4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDefaultDocuments { }
    [ComImport, Guid("022217F1-B4F0-3845-A5EB-27E3262C0C8F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDefaultElectronicSeriesParams { }
    [ComImport, Guid("3946131C-8AD2-3853-8BC3-6BE0D1D94A94"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDefaultPTICodes { }
    [ComImport, Guid("3339949D-9B24-3B3B-B236-85F3CBD50B81"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDepreciationAreaParams { }
    [ComImport, Guid("D1F8B62B-F5BF-300B-A9B7-73D58ED9860D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDepreciationAreaParamsCollection { }
    [ComImport, Guid("768FF6F0-D1B2-3981-99C5-26470D3C152A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDepreciationAreasService { }
    [ComImport, Guid("38451605-5B39-3EC3-8441-4AEFC0D03329"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDepreciationLevel { }
    [ComImport, Guid("9292912E-E2DE-3111-8637-9887AC054B98"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDepreciationLevelCollection { }
    [ComImport, Guid("63B79B09-9C19-335F-8A81-1A3880965FAA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDepreciationType { }
    [ComImport, Guid("73AD3AEA-581E-38D5-A9B4-6D1BFE731D87"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDepreciationTypeParams { }
    [ComImport, Guid("446169F4-E9B0-306D-B592-7B036E719CD1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDimensionsParams { }
    [ComImport, Guid("A6D94C0D-982A-3A6B-B696-653B7D32E1F8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDimensionsService { }
    [ComImport, Guid("4369EA76-9508-34FD-8E3F-5679D899DE20"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDiscountGroupLine { }
    [ComImport, Guid("2CD31D9A-331A-3EEC-986D-28DBAF0BAEB2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDiscountGroupLineCollection { }
    [ComImport, Guid("F6601D6E-A71E-3583-8A96-24EFC5B39674"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDiscountGroups { }
    [ComImport, Guid("82295EAF-3C78-3549-AFEE-7ADD877BE2BA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDiscountLine { }
    [ComImport, Guid("EE9378EB-12E1-3797-8C04-5A474D3B927C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDiscountLines { }
    [ComImport, Guid("09CDD63F-FCE0-3FDF-A4BD-4947F049CF39"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDistributionRule { }
    [ComImport, Guid("3C2F7D9B-7990-3FC1-BA45-5945B27BCE33"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDistributionRuleLine { }
    [ComImport, Guid("7D353741-7A03-3129-BEBA-3285B117CC98"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IDistributionRuleLines { }
    [ComImport, Guid("EB56AAF7-6CE0-3333-808A-F4838E71BD0A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeePosition { }
    [ComImport, Guid("DCACDD45-30A0-3755-A573-EEA71A7CA449"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeePositionParams { }
    [ComImport, Guid("4780BC8A-FB50-3391-BDD7-5BA5C2DCE199"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeePositionParamsCollection { }
    [ComImport, Guid("94DB323E-63CB-3657-ACDA-E4078CD2ADE2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeePositionService { }
    [ComImport, Guid("28C965B9-F15B-3774-8E0F-92A25BECB7A1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeePrevEmpoymentInfo { }
    [ComImport, Guid("B6D2208C-1F2B-30D9-A312-F7A1AA458985"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeReviewsInfo { }
    [ComImport, Guid("8FE24382-14BC-3FB6-8504-2E76C7BE00AC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeRoleSetup { }
    [ComImport, Guid("D18C19D9-75B6-36CD-B24D-036C5DFE84A5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeRoleSetupParams { }
    [ComImport, Guid("E80D6788-18D3-3B7D-92D5-D21EAC3300CE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeRoleSetupParamsCollection { }
    [ComImport, Guid("9490CBF9-8F7D-36B8-9ECD-BB48F7895B45"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeRolesInfo { }
    [ComImport, Guid("97F74583-2A7A-3019-B8C0-BA9FE8FEC3FC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeRolesSetupService { }
    [ComImport, Guid("FF68A62F-7621-30C6-9FF9-7739184AC389"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeSavingsPaymentInfo { }
    [ComImport, Guid("16EFBAA7-8FD3-3C62-8741-84661ACA0280"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeStatus { }
    [ComImport, Guid("8C09E9D0-1AF6-3A4F-B4DF-801CA63CAE99"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeStatusParams { }
    [ComImport, Guid("09767162-7DFE-3F26-83DC-7F71FF8DD482"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeStatusParamsCollection { }
    [ComImport, Guid("F6E452E5-5494-3793-8EED-630E56C7F272"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeStatusService { }
    [ComImport, Guid("E422EC29-6E52-3A6B-911C-AAAC149BAF62"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeTransfer { }
    [ComImport, Guid("FF4CDD6D-42BA-3DEA-B2DE-163D346678E4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeTransferDetail { }
    [ComImport, Guid("084E176D-E547-36CC-9D88-CBB66F1A8CB2"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeTransferDetails { }
    [ComImport, Guid("0C498DBD-C12A-3A59-9E41-2C7F5E8BD38B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeTransferParams { }
    [ComImport, Guid("E40B7B56-0247-3353-83AD-D1D2D6A0CF05"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeTransfersParams { }
    [ComImport, Guid("84906095-7B15-39BC-817E-E7A5C08A867F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeeTransfersService { }
    [ComImport, Guid("C5856B50-A7CE-33AB-8D50-817B1F8E80D5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IEmployeesInfo { }
    [ComImport, Guid("A2FB7173-1330-3544-B48D-DF0C52C171DC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFixedAssetItemsService { }
    [ComImport, Guid("432C2354-93D7-3438-BBE5-B33595D102A3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFixedAssetValues { }
    [ComImport, Guid("8E9D3216-BCB4-34C8-9EAF-F4FEC0C5EE95"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFixedAssetValuesParams { }
    [ComImport, Guid("8C99CFC8-2807-3326-B812-33F4CF18088A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFixedAssetValuesParamsCollection { }
    [ComImport, Guid("87CD91D0-9406-38D0-82DD-BF2763AB6314"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFormPreferencesService { }
    [ComImport, Guid("CD450CB2-87CE-3582-A6CA-8F1B9E2DEBE6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFormattedSearches { }
    [ComImport, Guid("41630E60-F465-38CA-918D-FF273B1B4944"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IIntegrationPackagesConfigureService { }
    [ComImport, Guid("7A4C4006-0DF6-3E43-8425-498B9BA0C9B8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IIntegrationPackagesParams { }
    [ComImport, Guid("E872A623-DDEA-3880-A2D2-527DDD8F8AC6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliation { }
    [ComImport, Guid("08C3D974-B6BD-39EC-BB3E-C022ADA8DD6F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationBP { }
    [ComImport, Guid("8A9C8376-F999-37E5-88F8-A5BD38C681EE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationBPs { }
    [ComImport, Guid("79FB31EC-A30C-3910-8577-F3797E195177"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationOpenTrans { }
    [ComImport, Guid("4D698B8B-1E76-3AC2-BB21-800860ADEAF0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationOpenTransParams { }
    [ComImport, Guid("30FFBC19-B781-3ECD-A275-4131C040E6F3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationOpenTransRow { }
    [ComImport, Guid("7E5E84CD-637E-3D0A-BF01-05282A76EF64"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationOpenTransRows { }
    [ComImport, Guid("94A76909-3DF9-35F8-947B-5B44C1C1A62F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationParams { }
    [ComImport, Guid("344C4583-6EB8-32E6-9E9D-77ECD7051B1F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInternalReconciliationRow { }
    [ComImport, Guid("463808D2-4C17-3EDB-9535-A3A03457D0D1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryCycles { }
    [ComImport, Guid("FBB2A3B9-ABDB-3666-BB43-D2999EFB5B39"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalance { }
    [ComImport, Guid("688963C8-2C04-36C0-91CA-539E450FAC6C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceBatchNumber { }
    [ComImport, Guid("2D2F73CF-341A-3332-8C26-12F288F74E19"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceBatchNumbers { }
    [ComImport, Guid("D5B6F30B-71C2-3AA8-A39D-ED55BBE0D870"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceCCDNumber { }
    [ComImport, Guid("88FC3063-74B8-3951-914A-311E03389327"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceCCDNumbers { }
    [ComImport, Guid("486F458D-C72B-3DDA-A5A0-C54EEE1BD41F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceLine { }
    [ComImport, Guid("6F4F27F5-B0D3-30DD-8544-908D260DE53E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceLines { }
    [ComImport, Guid("E9895377-1FF8-3205-A918-073496951D14"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceParams { }
    [ComImport, Guid("BDC262F9-239F-3AFD-B676-C5C9430CB671"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceParamsCollection { }
    [ComImport, Guid("5D4BB500-5C3E-33E8-850E-5747A42DCA0A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryOpeningBalanceSerialNumber { }
    [ComImport, Guid("899A7CED-1A33-3EEA-A125-646C38C2C5DC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryPostingLineUoMs { }
    [ComImport, Guid("77DAB567-03E4-39D0-A6DA-9314B29AD363"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryPostingLines { }
    [ComImport, Guid("EDCC927E-B55E-3E62-9C6F-36DD3693292E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryPostingParams { }
    [ComImport, Guid("D626CF91-C99B-323E-BB5F-E5ED80A7FA66"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryPostingParamsCollection { }
    [ComImport, Guid("34C9427D-0D4C-3DCF-9C63-8ED9E359FF7E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryPostingSerialNumber { }
    [ComImport, Guid("8D6FF9D1-EB37-3A0E-B88F-8FC6A1B3CBAF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryPostingSerialNumbers { }
    [ComImport, Guid("864BA0A7-9500-3140-94DE-D0AEC59D4004"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IInventoryPostingsService { }
    [ComImport, Guid("4586DF2A-101A-3CF0-95AA-385EBA7D5B30"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemBarCodes { }
    [ComImport, Guid("A07B17E5-67B0-3CFC-8657-EEF416E6AE22"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemGroups { }
    [ComImport, Guid("1DEBDA10-4996-34C8-A96F-FDB8B2B33053"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemGroups_WarehouseInfo { }
    [ComImport, Guid("FB21C2DA-A022-316E-BFAA-97589323EB62"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemLocalizationInfos { }
    [ComImport, Guid("3D72140A-562A-3082-91EC-1A2A1C982C57"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemPriceParams { }
    [ComImport, Guid("27CF3129-6CB8-372D-9AB0-FE778D7F671A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemPriceReturnParams { }
    [ComImport, Guid("0091F621-E13A-3794-81ED-E920646D7245"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemProperties { }
    [ComImport, Guid("51996226-506B-3FD8-98EB-B0918318D174"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemUnitOfMeasurements { }
    [ComImport, Guid("5DD45F05-C16D-3983-AB6D-E16E7FE31B84"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemUoMPackages { }
    [ComImport, Guid("7E56EE65-5E38-3BC9-92B6-817068FDC1AE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemWarehouseInfo { }
    [ComImport, Guid("0C668039-B50B-34B1-9F6A-0721C26CE178"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItems { }
    [ComImport, Guid("88AB6F37-9F27-34E9-9D3D-2FF265783496"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemsAttributeGroups { }
    [ComImport, Guid("46E95E34-2D6D-3553-89CC-547136CBC561"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemsDepreciationParameters { }
    [ComImport, Guid("68147A66-3FF2-3541-BE4D-C79E75F4BFC5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemsDistributionRules { }
    [ComImport, Guid("E052126A-7880-3848-A7EE-F6B65AFF974F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemsPeriodControls { }
    [ComImport, Guid("E636BE6E-0A63-334E-BBF1-20AA3E685AC1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItemsProjects { }
    [ComImport, Guid("8DBD205B-349E-31FB-93CC-E508A28D198D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItems_PreferredVendors { }
    [ComImport, Guid("30031859-4D41-3EC2-A85E-815AB640CCEC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IItems_Prices { }
    [ComImport, Guid("39501F9C-7936-3462-992B-52AD0A7E97AB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IJournalEntryDocumentType { }
    [ComImport, Guid("EEBFA370-BA28-3D0D-AB76-169D608BFD7C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IJournalEntryDocumentTypeParams { }
    [ComImport, Guid("07CCFABC-B256-3C03-80A7-D05BC05279D9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCost { }
    [ComImport, Guid("DA511EBF-9F5B-36BF-9163-CD5C0828350D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCostParams { }
    [ComImport, Guid("FC6FBEC2-3604-3C1F-83F9-305F972D6FCF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCost_CostLine { }
    [ComImport, Guid("EF2DA9DA-003E-3B8F-883D-86CA62908CCB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCost_CostLines { }
    [ComImport, Guid("C2251DAF-1F03-386F-AF50-D5B2108578C0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCost_ItemLine { }
    [ComImport, Guid("273217C9-C78E-360C-A427-5C786306233C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCost_ItemLines { }
    [ComImport, Guid("72CE19E0-4B3D-38B8-8CC1-2844CF6D7BBA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCostsCodes { }
    [ComImport, Guid("0A320147-0C2E-3ECA-ABC7-6036E9A69005"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCostsParams { }
    [ComImport, Guid("CDE59000-F76C-3BDF-A807-7601300C5A07"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILandedCostsService { }
    [ComImport, Guid("E379156A-A854-3D9C-A6F0-B9230F497DBA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ILayer { }
    [ComImport, Guid("8D88C727-57A0-317A-A749-042BD7CC2240"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMaterialRevaluationSNBParamsCollection { }
    [ComImport, Guid("4544AA88-DA6E-3C5E-945F-1BCEB43EF800"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMaterialRevaluationSNBService { }
    [ComImport, Guid("EDDFADF7-2B32-374D-B281-5B3442326109"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMaterialRevaluation_lines { }
    [ComImport, Guid("E7815C50-891E-37CC-956B-7A6AEC09EE0D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMessage { }
    [ComImport, Guid("E38E84AC-9868-36A1-9D28-2F7640148172"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMessageDataColumn { }
    [ComImport, Guid("811EF95E-6AAD-34CC-B76C-968EA81874BA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMultiLanguageTranslations { }
    [ComImport, Guid("DC78C06D-5209-3FD0-AE6F-130719B4A4D3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMultiplePayment { }
    [ComImport, Guid("4FB0913B-35C4-3D9F-832B-A3CCF5532336"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IMultiplePayments { }
    [ComImport, Guid("4022CC6A-91E7-3F3D-8A32-F5CD34A5A57E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface INCMCodeSetup { }
    [ComImport, Guid("53255CAC-FA5A-3F4E-BA10-C5680FF7BE45"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface INCMCodeSetupParams { }
    [ComImport, Guid("2E243DB8-E343-3B5A-A86E-D53226E019D7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface INCMCodeSetupParamsCollection { }
    [ComImport, Guid("AD0D8C70-E653-3DA1-A18C-F9BF93A0F4A8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface INCMCodesSetupService { }
    [ComImport, Guid("54DFB38E-9302-3660-9E80-CCEBB4E900A0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface INFModel { }
    [ComImport, Guid("905633B4-648B-3CDB-9537-110F619EDB50"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface INFModelParams { }
    [ComImport, Guid("1F2EF3E0-4B61-3ABC-9C28-E33AD532881F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface INFModelsParams { }
    [ComImport, Guid("44FC2193-3F45-36F3-BE20-1436C43E939C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMC_TaskData { }
    [ComImport, Guid("1EEB157D-0E14-3B68-976F-A8374912BC1B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_ActivitiesCollection { }
    [ComImport, Guid("EBFCB7D7-FC9B-310A-A66E-08E5AC03847D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_ActivityData { }
    [ComImport, Guid("3AF4735C-51FE-34F5-84A2-675F70865C95"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_DocAttachement { }
    [ComImport, Guid("CA0F50B5-AB86-329B-B8E7-907F3FF3B482"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_DocAttachements { }
    [ComImport, Guid("743055E0-FFD1-3048-964C-044D2FCD463C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_DocumentData { }
    [ComImport, Guid("454CF9BA-EBA1-3574-8C34-F92069019D3D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_DocumentsCollection { }
    [ComImport, Guid("46FC6D22-C751-38E4-8A4A-D053C5122B03"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_OpenIssueData { }
    [ComImport, Guid("B74144F4-24C5-3358-8C6C-758C1A03B2AE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPMS_OpenIssuesCollection { }
    [ComImport, Guid("ABFB27C5-FFED-3AEE-BE38-6DC8C7285BF0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentAmountParams { }
    [ComImport, Guid("648EC39E-F660-3E64-866C-F6EDAB410954"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentAmountParamsCollection { }
    [ComImport, Guid("7AAAAD14-47C3-326D-98E5-FF73B31CD5A6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentBPCode { }
    [ComImport, Guid("9890706F-B3C0-3721-B504-75EFD8840268"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentBlock { }
    [ComImport, Guid("A7E66D91-BC96-3498-8FAA-EE97748C904B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentBlockParams { }
    [ComImport, Guid("2C07B4A8-DFEA-375D-BB41-F7517DDC5379"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentBlocksParams { }
    [ComImport, Guid("35A11B8E-0F00-3CF1-AAA6-F9EBD33905C1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentBlocksService { }
    [ComImport, Guid("AEC0D025-FF94-35AC-9BFE-FD072EC92B19"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentCalculationService { }
    [ComImport, Guid("71D0B654-2804-3AB8-9D03-B305F492C451"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentInvoiceEntries { }
    [ComImport, Guid("BE405B79-2654-337F-B0BB-191E5B7465F1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IPaymentInvoiceEntry { }
    [ComImport, Guid("13177107-CD02-3CBC-BF21-5205CFC1303F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayout { }
    [ComImport, Guid("7B124E21-74E2-380C-AE12-900D2B6C11A7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayoutItem { }
    [ComImport, Guid("68A91DCE-DACD-34D3-91FB-ACF0640B1664"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayoutItems { }
    [ComImport, Guid("E871985A-5B7A-3978-8A5A-AD5B36F2E6F5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayoutParams { }
    [ComImport, Guid("23919C24-E16C-3191-B052-22494377AB3E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayoutPrintParams { }
    [ComImport, Guid("43FE20DF-E75B-3F8B-BCFD-F0C2958B2506"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayout_TranslationLine { }
    [ComImport, Guid("7A4C94E8-1DD7-3F79-9C18-5BFADEE4E010"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayout_TranslationLines { }
    [ComImport, Guid("738A22DD-ED76-33C3-AD1C-93C283F48916"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayoutsParams { }
    [ComImport, Guid("E38B15FA-E864-371F-A506-0260FEB39E57"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IReportLayoutsService { }
    [ComImport, Guid("4A7ED15C-D15F-3E75-8128-A6476E1DEA7A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResource { }
    [ComImport, Guid("6767AE3B-F5B3-3D9A-B738-A64A1CFABF83"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceCapacityWithFilterParams { }
    [ComImport, Guid("A3C88572-8F01-39E0-BFBE-18DEDD9F4CEE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceDailyCapacities { }
    [ComImport, Guid("EBB13E7B-5189-3651-B662-0F8B20D0ACBA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceDailyCapacity { }
    [ComImport, Guid("19EBF29D-F906-3BCA-9AFA-5CF92B285A94"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceEmployee { }
    [ComImport, Guid("4BAD3E72-8439-3FFA-AB12-84FE0D879CFE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceEmployees { }
    [ComImport, Guid("0F24BAC0-91B7-3189-A53F-DF8CB06E2EB5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceFixedAsset { }
    [ComImport, Guid("7B93E286-957D-3BB4-B5E6-C26EF8A5917B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceFixedAssets { }
    [ComImport, Guid("A728C930-40E9-37B5-AE64-B4830F09557E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceGroup { }
    [ComImport, Guid("E1999724-8469-3055-B974-53FD0D514894"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceGroupParams { }
    [ComImport, Guid("04446EAC-31C5-3903-839C-25535EED1439"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceGroupParamsCollection { }
    [ComImport, Guid("796E4FF3-AD9F-3C5C-AB72-F0F360282BA6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceGroupsService { }
    [ComImport, Guid("5998A821-5BD2-30EC-B8A5-44492BF262C6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceParams { }
    [ComImport, Guid("F110A82E-E800-3F0B-A401-84561A9AD056"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceParamsCollection { }
    [ComImport, Guid("4AC08CC1-7140-3B8D-BC25-35E331B9E2D9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourcePropertiesService { }
    [ComImport, Guid("14AF105A-3B5E-321B-AFC1-D6082EDCB2B9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceProperty { }
    [ComImport, Guid("01B8F02F-B9E7-3F98-9FC3-AD6B887A6826"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourcePropertyParams { }
    [ComImport, Guid("A856A5EC-79C7-3725-9549-11E3AE21A0CC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourcePropertyParamsCollection { }
    [ComImport, Guid("54D9EBFB-70E8-3AF9-9C41-20FCDB6A43D7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceWarehouse { }
    [ComImport, Guid("EB3DD31D-B662-390B-8C0A-5B04AFD11872"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IResourceWarehouses { }
    [ComImport, Guid("22088406-770D-3C20-8E18-D8268244DB6B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesAppSetting { }
    [ComImport, Guid("5FF3C881-88B0-381F-9571-A4364D574504"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesAppSettingParams { }
    [ComImport, Guid("A846FF32-0C93-3453-BE63-B3D30DF95D9A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesForecast { }
    [ComImport, Guid("2A9DA391-07ED-381B-A293-8B3B8CB50925"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesForecast_Lines { }
    [ComImport, Guid("08E7E3D4-CCA6-35C3-AA8D-96F23B51E723"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunities { }
    [ComImport, Guid("10F4BF05-F212-32F4-8D9D-721F38708554"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunitiesCompetition { }
    [ComImport, Guid("44E84C70-9BAB-3CB7-923C-128C043AF108"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunitiesInterests { }
    [ComImport, Guid("968CC68B-A38B-327C-8C50-CD3161BCE36B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunitiesLines { }
    [ComImport, Guid("3E04DD62-0B3D-3D5C-9821-C96C016BAB29"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunitiesPartners { }
    [ComImport, Guid("96CC470A-7ADC-3735-AD44-724B42383276"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunitiesReasons { }
    [ComImport, Guid("AE156000-400C-3BAC-A992-68E00FE36BF8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunityCompetitorSetup { }
    [ComImport, Guid("0D8381BF-2073-3C50-AF19-96072DD4F69D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunityCompetitorSetupParams { }
    [ComImport, Guid("FA57092C-E879-3173-9015-6EAD9552BB60"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunityCompetitorSetupParamsCollection { }
    [ComImport, Guid("85EA20A9-03B8-3064-9C0C-C9A43F33421F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISalesOpportunityCompetitorsSetupService { }
    [ComImport, Guid("2141E7CD-8755-39AE-8714-ABE77EE06350"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISectionsService { }
    [ComImport, Guid("84955E88-C9CF-3305-A1FF-D50C86A4D5F5"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISensitiveDataAccess { }
    [ComImport, Guid("51457750-E539-36E8-A248-AFC844E7C73B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ISeriesService { }
    [ComImport, Guid("90A10409-8C63-3DA1-9735-207CE2D44F74"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceAppReport { }
    [ComImport, Guid("780DA1E8-AFBF-3476-B986-5D71434985AA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceAppReportContent { }
    [ComImport, Guid("80AE4C23-60DF-318E-AC62-486834A7BCB4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceAppReportParams { }
    [ComImport, Guid("13FA07CA-4B09-3904-8D70-538657238D5C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallActivities { }
    [ComImport, Guid("58F327F5-99A2-3AA7-93D8-C0016B240861"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallInventoryExpenses { }
    [ComImport, Guid("2B2357BB-06F8-33C7-8D35-6C40DF36BCEE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallOrigin { }
    [ComImport, Guid("F817DC99-8D9D-323F-9942-0235ED383DE3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallOriginParams { }
    [ComImport, Guid("86E84CEF-7F7B-3BEB-9BD2-496F07C342B6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallOriginParamsCollection { }
    [ComImport, Guid("E72CCF04-477B-33FD-A874-74486EA7F7C6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallOriginsService { }
    [ComImport, Guid("E18A7F04-14B2-3CAE-ABCD-E700089A3EB9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemSubType { }
    [ComImport, Guid("4A1E4F6D-056F-306A-9DD6-FAAE0404F56D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemSubTypeParams { }
    [ComImport, Guid("86DC2436-D884-3D7E-A62D-5BC55BEF232B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemSubTypeParamsCollection { }
    [ComImport, Guid("B33E1273-9366-34BF-B96B-165D9EEEF720"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemSubTypesService { }
    [ComImport, Guid("863335DE-1C48-3BE6-8D28-DECD9A02D688"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemType { }
    [ComImport, Guid("87623523-335D-35F0-A932-0C7F926949F4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemTypeParams { }
    [ComImport, Guid("AB2550DC-0966-3A57-AA76-70E83889B6FA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemTypeParamsCollection { }
    [ComImport, Guid("9680B12E-04D0-33E2-8CB1-F738633A5117"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallProblemTypesService { }
    [ComImport, Guid("D00E760E-FCA9-31B8-B4C8-65E83B228517"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallSchedulings { }
    [ComImport, Guid("721A58AB-ADF3-3F8E-9EF8-84AB3E4B228D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallSolutionStatus { }
    [ComImport, Guid("D97D067B-BAFE-3615-91B9-114DCACAECAE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IServiceCallSolutionStatusParams { }
    [ComImport, Guid("092E8460-EB99-3A48-AF0D-81142011BB00"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITargetGroup { }
    [ComImport, Guid("D864A18E-EB86-32C0-A507-2047542AB635"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITargetGroupParams { }
    [ComImport, Guid("0B9D29E0-CFFE-345E-A728-F7CA8A0B8099"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITargetGroupsDetail { }
    [ComImport, Guid("B435CBF9-611D-373E-B66D-FF226CC22868"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITargetGroupsDetails { }
    [ComImport, Guid("AEA744C5-BF4E-3361-94D0-181EA348B902"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITargetGroupsParams { }
    [ComImport, Guid("B05CE3DE-6B9A-3F62-AB0F-B9C606192FC9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITargetGroupsService { }
    [ComImport, Guid("B2AD939C-25D8-3C9F-8F42-39E3AACE3DCC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDetermination { }
    [ComImport, Guid("3E5F97E3-EE0E-363E-A7A1-840C454EDDC7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationParams { }
    [ComImport, Guid("D60ED96B-1491-3132-97E1-C59F7237A2A7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCD { }
    [ComImport, Guid("FDD76BC9-AE53-3074-9E79-5CB903D399EB"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDByUsage { }
    [ComImport, Guid("D94963AF-2F49-3DB0-85D2-4126C8033C47"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDByUsages { }
    [ComImport, Guid("F41BC98D-3EF5-3B38-86AC-2DC11BC5E05A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDDefaultWT { }
    [ComImport, Guid("85A26A0E-FFDD-3589-9A77-E49FC64839D7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDDefaultWTs { }
    [ComImport, Guid("822F2A5A-859A-32D4-A936-A8DD6318726D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDKeyField { }
    [ComImport, Guid("6C9EB358-34D8-3B68-9D04-407C20AA9504"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDKeyFields { }
    [ComImport, Guid("09028D48-D05C-3B34-A979-9EFB9D8C4E5D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDParams { }
    [ComImport, Guid("6A7EF271-7618-345E-8593-E24CC8514408"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDPeriod { }
    [ComImport, Guid("4B7AFCF2-D702-3A74-B2FA-148521748008"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDPeriods { }
    [ComImport, Guid("757D56F8-C677-3985-A1C3-9DE92229EDAE"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDValue { }
    [ComImport, Guid("089028E4-53AF-39FA-A50C-95CF442DD229"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxCodeDeterminationTCDValues { }
    [ComImport, Guid("F61A8829-B54A-3A14-9804-AFD800EC833B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxInvoice_Lines { }
    [ComImport, Guid("E9249A47-2381-3776-8F89-317B25DD8FD6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxInvoice_OperationCodes { }
    [ComImport, Guid("BDE08FE6-A529-3F3F-B21C-052FB07AFEF1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxInvoices { }
    [ComImport, Guid("18B5F9B6-F43D-363D-9D32-FB1ADD64C072"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxJurisdictions { }
    [ComImport, Guid("F3B9AC83-9596-3970-9C23-D41C30C17169"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportAccount { }
    [ComImport, Guid("D13390F6-B032-3336-A27F-1996482F8576"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportAccounts { }
    [ComImport, Guid("CFE9AC7E-4895-3097-BAAF-BBE8E77F4342"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportBusinessPartner { }
    [ComImport, Guid("158622E4-F3CF-3836-A764-E7335B164C28"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportBusinessPartners { }
    [ComImport, Guid("E628E6E5-E7BC-3553-A74B-837B3B40DD0A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportDocument { }
    [ComImport, Guid("1E88DB73-9F19-3559-8800-BA979218197E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportDocuments { }
    [ComImport, Guid("EEF60A8F-EE72-382B-AEAC-02AC5B5FA574"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportFilter { }
    [ComImport, Guid("84182553-2B2F-3C8B-AC1A-BB58E70D1ABC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITaxReportFilterParams { }
    [ComImport, Guid("279C194B-5824-3446-825A-8E7114846D8A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITerminationReasonParamsCollection { }
    [ComImport, Guid("ABA0BB63-0385-3968-8D2A-E454B5328A1F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITerminationReasonService { }
    [ComImport, Guid("2FB06F7F-0780-38C7-A1DB-9C072B57ABEF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITerritories { }
    [ComImport, Guid("A2CC430D-3712-3998-82ED-2D4A5120A10F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITrackingNote { }
    [ComImport, Guid("6C0C27FA-7E46-30B2-9B59-8B4C2A9AF192"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITrackingNoteBroker { }
    [ComImport, Guid("287C548F-881F-3382-BDBA-3FD3E9207805"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITrackingNoteBrokerCollection { }
    [ComImport, Guid("5408DEDC-CEFF-35C3-8B83-D4C35CF2F153"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITrackingNoteItem { }
    [ComImport, Guid("62BCB33B-5C6D-3497-A1D9-043F6253D86E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ITrackingNoteItemCollection { }
    [ComImport, Guid("59E96089-676D-3D37-B4A2-0D4624CEAA60"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IUserPermissionTree { }
    [ComImport, Guid("AF401C51-77BC-3C54-B1E1-D263430D4DB6"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IUserQueries { }
    [ComImport, Guid("AC236A0A-0C05-3F3A-904A-66A3C219DD62"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IUserTable { }
    [ComImport, Guid("4267D225-C05C-393F-A3A5-4C365B40B48D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IUserTables { }
    [ComImport, Guid("0DC87BE6-114E-3A3F-89B5-E131722A4D32"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IUserTablesMD { }
    [ComImport, Guid("59A37AA5-1411-3C9A-B334-6ED5B705D3A8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IUserValidValues { }
    [ComImport, Guid("982F889A-326A-3D4E-9CFE-FDFEAB1321F0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IUsers { }
    [ComImport, Guid("B1867741-7B5C-3777-B2D1-59D5152C0F5A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IVM_B1ValuesCollection { }
    [ComImport, Guid("930A8836-6E4A-32EB-9AF2-4536092EB192"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IVM_B1ValuesData { }
    [ComImport, Guid("1D9987DF-9DF6-3C94-84F9-DE53EDE7F059"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWIPMapping { }
    [ComImport, Guid("250E10C8-1174-3830-9CAD-BDF22EEA188A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWIPMappingCollection { }
    [ComImport, Guid("E758E595-6C77-330B-977E-CE9AF693F702"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDBP { }
    [ComImport, Guid("5AB2DE5F-08F6-3910-AC63-9F5A397F67FA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDBPCollection { }
    [ComImport, Guid("8CBC181F-5625-330F-9FAA-519B5F7DEDD8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDCode { }
    [ComImport, Guid("13929D4E-9EB4-333A-B4E8-63A26E957D83"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDCodeParams { }
    [ComImport, Guid("DC3AB89E-41BC-371B-9379-2E6744F65330"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDCodeParamsCollection { }
    [ComImport, Guid("FF32FB86-83BC-31EF-8D08-6A44F190020F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDEffectiveDate { }
    [ComImport, Guid("2E830EA1-EAAF-3CC4-ACBF-B12CEF2651AC"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDEffectiveDateCollection { }
    [ComImport, Guid("904419D1-930A-352B-AABF-9C306CE35D15"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDFreight { }
    [ComImport, Guid("8E8CEC9D-CB4B-3FA7-85BC-234A9FBD47A0"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWTDFreightCollection { }
    [ComImport, Guid("C3889A3A-22AA-3724-88AF-F46CC825C45C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskCollection { }
    [ComImport, Guid("96B016C8-848B-318B-8CB1-8275090E204A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskCompleteParams { }
    [ComImport, Guid("EBBF3F96-FE56-3C02-BF3F-0D1D6F2ECE4E"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskInputObject { }
    [ComImport, Guid("3FF9AFC5-C6BF-3777-9676-FEE612B08089"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskInputObjectCollection { }
    [ComImport, Guid("FA1C8E7C-E0AD-395E-83DA-C2C703D8BD8B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskNote { }
    [ComImport, Guid("F1183C13-7E54-3B19-8613-0EBDF6FFBB4B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskNoteCollection { }
    [ComImport, Guid("62091B16-BB2E-3C70-860A-33D378F0F29F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskOutputObject { }
    [ComImport, Guid("803B71D9-15C8-37E5-93F5-C642FB5A226F"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskOutputObjectCollection { }
    [ComImport, Guid("3CA4B098-553A-3FF5-A0C1-02044A9877E1"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IWorkflowTaskService { }
    [ComImport, Guid("7C51498A-9427-345B-A5EE-F963DFB56104"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ImportFileParam { }
    [ComImport, Guid("FA787642-9304-3626-B1F7-DC98966BA5C7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IntegrationPackageConfigure { }
    [ComImport, Guid("451A4685-E940-3636-B7B5-A42D53A73AE9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IntegrationPackageParams { }
    [ComImport, Guid("9FE798C8-6A97-3DB8-A90A-C741711CB221"), CoClass(typeof(InventoryCyclesClass))]
    public interface InventoryCycles : IInventoryCycles { }
    [ComImport, Guid("9ED7F35D-FD2E-3993-8D5C-6CFFD025653A"), CoClass(typeof(InventoryOpeningBalanceClass))]
    public interface InventoryOpeningBalance : IInventoryOpeningBalance { }
    [ComImport, Guid("0D3BEC96-976C-3336-B453-2CEB396624AC"), CoClass(typeof(InventoryOpeningBalanceBatchNumberClass))]
    public interface InventoryOpeningBalanceBatchNumber : IInventoryOpeningBalanceBatchNumber { }
    [ComImport, Guid("8794493C-7C40-3210-B8FE-5B34B0E38461"), CoClass(typeof(InventoryOpeningBalanceBatchNumbersClass)), DefaultMember("Item")]
    public interface InventoryOpeningBalanceBatchNumbers : IInventoryOpeningBalanceBatchNumbers { }
    [ComImport, Guid("F81E7E2F-A9E6-3A6E-9512-A238A4918DA4"), CoClass(typeof(InventoryOpeningBalanceCCDNumberClass))]
    public interface InventoryOpeningBalanceCCDNumber : IInventoryOpeningBalanceCCDNumber { }
    [ComImport, Guid("0F802395-0C3D-3B07-9A24-F3484560A522"), CoClass(typeof(InventoryOpeningBalanceCCDNumbersClass)), DefaultMember("Item")]
    public interface InventoryOpeningBalanceCCDNumbers : IInventoryOpeningBalanceCCDNumbers { }
    [ComImport, Guid("34234436-2A83-3C90-90BD-C0D9FB85CFCB"), CoClass(typeof(InventoryOpeningBalanceLineClass))]
    public interface InventoryOpeningBalanceLine : IInventoryOpeningBalanceLine { }
    [ComImport, Guid("EBEB49BC-0BD9-32E1-BEB1-0750403CCFB1"), CoClass(typeof(InventoryOpeningBalanceLinesClass)), DefaultMember("Item")]
    public interface InventoryOpeningBalanceLines : IInventoryOpeningBalanceLines { }
    [ComImport, Guid("55EC8A1A-83DA-3BC0-9D89-C7D9184A08A9"), CoClass(typeof(InventoryOpeningBalanceParamsClass))]
    public interface InventoryOpeningBalanceParams : IInventoryOpeningBalanceParams { }
    [ComImport, Guid("8EC9770F-1E0D-3A08-ABE0-96FCDA5705A7"), CoClass(typeof(InventoryOpeningBalanceParamsCollectionClass)), DefaultMember("Item")]
    public interface InventoryOpeningBalanceParamsCollection : IInventoryOpeningBalanceParamsCollection { }
    [ComImport, Guid("6D323926-32C3-38FD-8535-8AD2A182857D"), CoClass(typeof(InventoryOpeningBalanceSerialNumberClass))]
    public interface InventoryOpeningBalanceSerialNumber : IInventoryOpeningBalanceSerialNumber { }
    [ComImport, Guid("F7C48B2A-92AE-3766-AA2B-6BE6BE5FC144"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface InventoryPosting { }
    [ComImport, Guid("AF764B58-FD20-3634-9CF6-C02C44AE483D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface InventoryPostingCopyOption { }
    [ComImport, Guid("06F5634C-0839-3C97-B65E-039C3E930521"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface InventoryPostingLine { }
    [ComImport, Guid("E630129E-3AC6-39BD-AA13-93354B5E9D67"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface InventoryPostingLineUoM { }
    [ComImport, Guid("8BE1B5DE-C812-33E2-A883-42E6265283B3"), CoClass(typeof(InventoryPostingLineUoMsClass)), DefaultMember("Item")]
    public interface InventoryPostingLineUoMs : IInventoryPostingLineUoMs { }
    [ComImport, Guid("51785085-E24D-351B-B737-2F81F7B5F74F"), CoClass(typeof(InventoryPostingLinesClass)), DefaultMember("Item")]
    public interface InventoryPostingLines : IInventoryPostingLines { }
    [ComImport, Guid("B1F4E099-DE2D-3F08-A134-D928ACA917C2"), CoClass(typeof(InventoryPostingParamsClass))]
    public interface InventoryPostingParams : IInventoryPostingParams { }
    [ComImport, Guid("56BC05D1-CC31-3C70-A655-123F754E7A7E"), CoClass(typeof(InventoryPostingParamsCollectionClass)), DefaultMember("Item")]
    public interface InventoryPostingParamsCollection : IInventoryPostingParamsCollection { }
    [ComImport, Guid("E9B88928-FCA5-3E2E-8088-BEDC0A53FB79"), CoClass(typeof(InventoryPostingSerialNumberClass))]
    public interface InventoryPostingSerialNumber : IInventoryPostingSerialNumber { }
    [ComImport, Guid("42ECC1FB-0C27-3199-9FBC-3A3E99009F0E"), CoClass(typeof(InventoryPostingSerialNumbersClass)), DefaultMember("Item")]
    public interface InventoryPostingSerialNumbers : IInventoryPostingSerialNumbers { }
    [ComImport, Guid("4C871531-8E9A-3336-AA13-9DC84BBD4C23"), CoClass(typeof(InventoryPostingsServiceClass))]
    public interface InventoryPostingsService : IInventoryPostingsService { }
    [ComImport, Guid("CC1E3647-54A0-3ED1-9FDC-9779DCA920C2"), CoClass(typeof(ItemBarCodesClass))]
    public interface ItemBarCodes : IItemBarCodes { }
    [ComImport, Guid("A0BA5E62-F800-3929-A451-9815EEC6BC46"), CoClass(typeof(ItemGroupsClass))]
    public interface ItemGroups : IItemGroups { }
    [ComImport, Guid("EA04CA79-A699-3629-A610-5D8D8F46B445"), CoClass(typeof(ItemGroups_WarehouseInfoClass))]
    public interface ItemGroups_WarehouseInfo : IItemGroups_WarehouseInfo { }
    [ComImport, Guid("B053C34A-D090-308F-8DF9-2396EF427357"), CoClass(typeof(ItemLocalizationInfosClass))]
    public interface ItemLocalizationInfos : IItemLocalizationInfos { }
    [ComImport, Guid("E0494D5E-8707-3815-9EDB-7DC8E7269D91"), CoClass(typeof(ItemPriceParamsClass))]
    public interface ItemPriceParams : IItemPriceParams { }
    [ComImport, Guid("F2B55DB8-E8A2-3F38-975A-96E71E0636DE"), CoClass(typeof(ItemPriceReturnParamsClass))]
    public interface ItemPriceReturnParams : IItemPriceReturnParams { }
    [ComImport, Guid("06CCE78D-84A8-3FD3-8676-888715952EBF"), CoClass(typeof(ItemPropertiesClass))]
    public interface ItemProperties : IItemProperties { }
    [ComImport, Guid("A78D44B7-BE92-3C5F-BBC6-EF8BA6EE938F"), CoClass(typeof(ItemUnitOfMeasurementsClass))]
    public interface ItemUnitOfMeasurements : IItemUnitOfMeasurements { }
    [ComImport, Guid("D4878D7C-4785-3AB5-8356-62322091F187"), CoClass(typeof(ItemUoMPackagesClass))]
    public interface ItemUoMPackages : IItemUoMPackages { }
    [ComImport, Guid("5415B351-7F88-3EFA-8E6F-57467E5BF884"), CoClass(typeof(ItemWarehouseInfoClass))]
    public interface ItemWarehouseInfo : IItemWarehouseInfo { }
    [ComImport, Guid("2C7B09BD-7504-34BE-9C3E-C48C24B4ACC8"), CoClass(typeof(ItemsClass))]
    public interface Items : IItems { }
    [ComImport, Guid("3075629C-6933-382E-AA7A-B37C46B30DD6"), CoClass(typeof(ItemsAttributeGroupsClass))]
    public interface ItemsAttributeGroups : IItemsAttributeGroups { }
    [ComImport, Guid("60F5D304-1B4D-3791-AC44-8B9FDAE5CFD4"), CoClass(typeof(ItemsDepreciationParametersClass))]
    public interface ItemsDepreciationParameters : IItemsDepreciationParameters { }
    [ComImport, Guid("77545C81-E010-3DD5-AD62-17178AD9A6C0"), CoClass(typeof(ItemsDistributionRulesClass))]
    public interface ItemsDistributionRules : IItemsDistributionRules { }
    [ComImport, Guid("74D1FD7A-0F9E-3FCD-9F66-20CFBF6B05F1"), CoClass(typeof(ItemsPeriodControlsClass))]
    public interface ItemsPeriodControls : IItemsPeriodControls { }
    [ComImport, Guid("6AD05C3D-CDF0-3CEB-89B8-CFE8F0F74028"), CoClass(typeof(ItemsProjectsClass))]
    public interface ItemsProjects : IItemsProjects { }
    [ComImport, Guid("E96F47E3-24D7-33F2-9A27-11CC288EF067"), CoClass(typeof(Items_PreferredVendorsClass))]
    public interface Items_PreferredVendors : IItems_PreferredVendors { }
    [ComImport, Guid("0950D76B-332C-3647-A459-BD300270FC06"), CoClass(typeof(Items_PricesClass))]
    public interface Items_Prices : IItems_Prices { }
    [ComImport, Guid("FF0F4085-2932-32FE-8DAB-08C008656596"), CoClass(typeof(JournalEntryDocumentTypeClass))]
    public interface JournalEntryDocumentType : IJournalEntryDocumentType { }
    [ComImport, Guid("D0D11367-219E-3503-BB37-0F25EF09EE10"), CoClass(typeof(JournalEntryDocumentTypeParamsClass))]
    public interface JournalEntryDocumentTypeParams : IJournalEntryDocumentTypeParams { }
    [ComImport, Guid("DEA319F2-25E4-398D-BCB0-82E3D9606CC9"), CoClass(typeof(LandedCostClass))]
    public interface LandedCost : ILandedCost { }
    [ComImport, Guid("E8C287CC-3233-3B3E-BFD1-8944850435B8"), CoClass(typeof(LandedCostParamsClass))]
    public interface LandedCostParams : ILandedCostParams { }
    [ComImport, Guid("6718F548-CA4E-38A4-A859-3C76427A538C"), CoClass(typeof(LandedCost_CostLineClass))]
    public interface LandedCost_CostLine : ILandedCost_CostLine { }
    [ComImport, Guid("116A428C-46AC-3D49-904D-3D97C1246593"), CoClass(typeof(LandedCost_CostLinesClass)), DefaultMember("Item")]
    public interface LandedCost_CostLines : ILandedCost_CostLines { }
    [ComImport, Guid("A1F06F45-1B0F-34D6-833D-EF7B3A391CDD"), CoClass(typeof(LandedCost_ItemLineClass))]
    public interface LandedCost_ItemLine : ILandedCost_ItemLine { }
    [ComImport, Guid("213B1B09-FC0B-330F-A967-1C1E32E5BFCB"), CoClass(typeof(LandedCost_ItemLinesClass)), DefaultMember("Item")]
    public interface LandedCost_ItemLines : ILandedCost_ItemLines { }
    [ComImport, Guid("D5E17414-A388-3419-AB22-528E28E286E1"), CoClass(typeof(LandedCostsCodesClass))]
    public interface LandedCostsCodes : ILandedCostsCodes { }
    [ComImport, Guid("9099D290-5D01-3802-B34F-C00D03D0A695"), CoClass(typeof(LandedCostsParamsClass)), DefaultMember("Item")]
    public interface LandedCostsParams : ILandedCostsParams { }
    [ComImport, Guid("774FFEE1-851E-30C1-96AB-E3BE3FA83D6A"), CoClass(typeof(LandedCostsServiceClass))]
    public interface LandedCostsService : ILandedCostsService { }
    [ComImport, Guid("E8DF55BC-E199-3514-AF30-D0FB9818AA37"), CoClass(typeof(LayerClass))]
    public interface Layer : ILayer { }
    [ComImport, Guid("4411ABD5-0D78-3EB3-92FD-E698A89B8275"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface MaterialRevaluationSNBParam { }
    [ComImport, Guid("2794D458-D647-35EF-8272-91E1301DE9D7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface MaterialRevaluationSNBParams { }
    [ComImport, Guid("42932905-4047-3F4D-9BD1-020DB65B2B60"), CoClass(typeof(MaterialRevaluationSNBParamsCollectionClass)), DefaultMember("Item")]
    public interface MaterialRevaluationSNBParamsCollection : IMaterialRevaluationSNBParamsCollection { }
    [ComImport, Guid("09369434-2205-3210-B741-D54B9C9F316B"), CoClass(typeof(MaterialRevaluationSNBServiceClass))]
    public interface MaterialRevaluationSNBService : IMaterialRevaluationSNBService { }
    [ComImport, Guid("24973FD9-2C36-3F0A-AC00-7EC8CBF53E5B"), CoClass(typeof(MaterialRevaluation_linesClass))]
    public interface MaterialRevaluation_lines : IMaterialRevaluation_lines { }
    [ComImport, Guid("C1C2C44A-1454-3512-B5B7-266BA3824F91"), CoClass(typeof(MessageClass))]
    public interface Message : IMessage { }
    [ComImport, Guid("45CD7986-077C-3C81-AAA1-741E021F7C00"), CoClass(typeof(MessageDataColumnClass))]
    public interface MessageDataColumn : IMessageDataColumn { }
    [ComImport, Guid("05BCA8B0-2CDE-39ED-BCFA-2EC6C4D75B9D"), CoClass(typeof(MessageDataColumnsClass)), DefaultMember("Item")]
    public interface MessageDataColumns : IMessageDataColumns { }
    [ComImport, Guid("4BD1A03F-4805-36E6-957C-8D1CF50B5FC6"), CoClass(typeof(MessageDataLineClass))]
    public interface MessageDataLine : IMessageDataLine { }
    [ComImport, Guid("A0D8695C-2A97-3B80-A91A-C2213444E354"), CoClass(typeof(MessageDataLinesClass)), DefaultMember("Item")]
    public interface MessageDataLines : IMessageDataLines { }
    [ComImport, Guid("9349E6B9-F06B-3F6B-B0F7-34B9418598E0"), CoClass(typeof(MessageHeaderClass))]
    public interface MessageHeader : IMessageHeader { }
    [ComImport, Guid("6267296B-5C93-33AF-8FBE-89EA1C3E95A2"), CoClass(typeof(MessageHeadersClass)), DefaultMember("Item")]
    public interface MessageHeaders : IMessageHeaders { }
    [ComImport, Guid("CAED24F2-56D2-3F22-8384-EEF288DC5426"), CoClass(typeof(MessagesClass))]
    public interface Messages : IMessages { }
    [Guid("E6C3895B-6B30-3231-AB07-8A6133EE1B62")]
    public enum MessagesServiceDataInterfaces { }
    [ComImport, Guid("FAD2EFBF-FBB7-3E45-B80C-A90C2AC6BD80"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface MobileAddOnSetting : IMobileAddOnSetting { }
    [ComImport, Guid("4F2761A7-505C-3AA6-BB56-9B817B1716CF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface MobileAddOnSettingParams : IMobileAddOnSettingParams { }
    [ComImport, Guid("B7F7C925-83E5-3EF2-AEB6-63841E42C802"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface MobileAddOnSettingParamsCollection : IMobileAddOnSettingParamsCollection { }
    [Guid("F5489EA9-C6C9-3BF5-93DA-86915D14DC2F")]
    public enum MobileAddOnSettingServiceDataInterfaces { }
    [ComImport, Guid("3CFBBA04-12E7-3B18-B197-523CCBF13451"), CoClass(typeof(MultiLanguageTranslationsClass))]
    public interface MultiLanguageTranslations : IMultiLanguageTranslations { }
    [ComImport, Guid("00635526-53A9-3A63-B7F0-55A8BB82C591"), CoClass(typeof(MultiplePaymentClass))]
    public interface MultiplePayment : IMultiplePayment { }
    [ComImport, Guid("719455FC-452F-32E8-97DE-D0BF4D99C665"), CoClass(typeof(MultiplePaymentsClass)), DefaultMember("Item")]
    public interface MultiplePayments : IMultiplePayments { }
    [ComImport, Guid("C45E3795-A347-3112-887E-F2CC01747888"), CoClass(typeof(NCMCodeSetupClass))]
    public interface NCMCodeSetup : INCMCodeSetup { }
    [ComImport, Guid("B0D1E291-0011-37FE-AF05-CCF9308447A5"), CoClass(typeof(NCMCodeSetupParamsClass))]
    public interface NCMCodeSetupParams : INCMCodeSetupParams { }
    [ComImport, Guid("C5D88E86-9C9E-3CEA-999B-F79F081F3628"), CoClass(typeof(NCMCodeSetupParamsCollectionClass))]
    public interface NCMCodeSetupParamsCollection : INCMCodeSetupParamsCollection { }
    [ComImport, Guid("5C34BAD9-0A0C-35E0-93E0-DF217E73186E"), CoClass(typeof(NCMCodesSetupServiceClass))]
    public interface NCMCodesSetupService : INCMCodesSetupService { }
    [ComImport, Guid("CAC86544-7D19-35CD-A006-AC422E1F4C9A"), CoClass(typeof(NFModelClass))]
    public interface NFModel : INFModel { }
    [ComImport, Guid("93980BCF-E555-3363-B1FA-1B9179223CDB"), CoClass(typeof(NFModelParamsClass))]
    public interface NFModelParams : INFModelParams { }
    [ComImport, Guid("EDDF1CFF-B082-3349-B760-3EC358F37A02"), CoClass(typeof(NFModelsParamsClass))]
    public interface NFModelsParams : INFModelsParams { }
    [ComImport, Guid("F2232E35-4F99-37CC-8B8A-CACD866E72F9"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface OpenningBalanceAccount { }
    [ComImport, Guid("1332055B-0A1F-36B1-B97F-0CCCA057D1B5"), CoClass(typeof(PMC_ActivityCollectionClass)), DefaultMember("Item")]
    public interface PMC_ActivityCollection : IPMC_ActivityCollection { }
    [ComImport, Guid("2E4C26D8-C21F-3CEE-ABD1-B13EE730F90E"), CoClass(typeof(PMC_ActivityDataClass))]
    public interface PMC_ActivityData : IPMC_ActivityData { }
    [ComImport, Guid("5A013446-3AFC-3EEF-BB2F-5FC139A949D5"), CoClass(typeof(PMC_AreaCollectionClass)), DefaultMember("Item")]
    public interface PMC_AreaCollection : IPMC_AreaCollection { }
    [ComImport, Guid("D84F3203-3594-3EC3-8FC0-C7F01FF5178D"), CoClass(typeof(PMC_AreaDataClass))]
    public interface PMC_AreaData : IPMC_AreaData { }
    [ComImport, Guid("2C834CC6-9929-3A1A-95E8-BEE9342ABCB7"), CoClass(typeof(PMC_PriorityCollectionClass)), DefaultMember("Item")]
    public interface PMC_PriorityCollection : IPMC_PriorityCollection { }
    [ComImport, Guid("C8E277D1-670F-3672-8FDE-284139E1BDC9"), CoClass(typeof(PMC_PriorityDataClass))]
    public interface PMC_PriorityData : IPMC_PriorityData { }
    [ComImport, Guid("FD80638E-E3F1-3B89-8394-549A33C93C0B"), CoClass(typeof(PMC_StageTypeCollectionClass)), DefaultMember("Item")]
    public interface PMC_StageTypeCollection : IPMC_StageTypeCollection { }
    [ComImport, Guid("8B61AFA6-B251-3774-8178-E97D7BF3AC4E"), CoClass(typeof(PMC_StageTypeDataClass))]
    public interface PMC_StageTypeData : IPMC_StageTypeData { }
    [ComImport, Guid("E237320F-CA1A-3802-981D-99AAECF59012"), CoClass(typeof(PMC_SubprojectTypeDataClass))]
    public interface PMC_SubprojectTypeData : IPMC_SubprojectTypeData { }
    [ComImport, Guid("DBC0414F-CF1B-399B-A669-856F3F9D833E"), CoClass(typeof(PMC_SubprojectTypesCollectionClass)), DefaultMember("Item")]
    public interface PMC_SubprojectTypesCollection : IPMC_SubprojectTypesCollection { }
    [ComImport, Guid("FC60BBCA-D648-30C5-9ECD-8D5AA0D94EE6"), CoClass(typeof(PMC_TaskCollectionClass)), DefaultMember("Item")]
    public interface PMC_TaskCollection : IPMC_TaskCollection { }
    [ComImport, Guid("26D8F517-221B-39DA-92F8-F7396E3BC08F"), CoClass(typeof(PMC_TaskDataClass))]
    public interface PMC_TaskData : IPMC_TaskData { }
    [ComImport, Guid("8AF8383D-30ED-373E-8122-4A309C231B1C"), CoClass(typeof(PMS_ActivitiesCollectionClass)), DefaultMember("Item")]
    public interface PMS_ActivitiesCollection : IPMS_ActivitiesCollection { }
    [ComImport, Guid("7368DC40-AC73-3CD3-A440-82BD22C7E2EE"), CoClass(typeof(PMS_ActivityDataClass))]
    public interface PMS_ActivityData : IPMS_ActivityData { }
    [ComImport, Guid("0B105DDE-7F38-365C-AC4D-EFD45BAC2B00"), CoClass(typeof(PMS_DocAttachementClass))]
    public interface PMS_DocAttachement : IPMS_DocAttachement { }
    [ComImport, Guid("1971064A-35CD-35C7-9699-5895A353339C"), CoClass(typeof(PMS_DocAttachementsClass)), DefaultMember("Item")]
    public interface PMS_DocAttachements : IPMS_DocAttachements { }
    [ComImport, Guid("97025BB8-B1A0-3BC6-AD70-99FEBD29B2AF"), CoClass(typeof(PMS_DocumentDataClass))]
    public interface PMS_DocumentData : IPMS_DocumentData { }
    [ComImport, Guid("0CF379F4-9A43-37F4-A7A4-33545E324E44"), CoClass(typeof(PMS_DocumentsCollectionClass)), DefaultMember("Item")]
    public interface PMS_DocumentsCollection : IPMS_DocumentsCollection { }
    [ComImport, Guid("C9AD1EDB-CCB3-38FE-8404-B8FBC2620A75"), CoClass(typeof(PMS_OpenIssueDataClass))]
    public interface PMS_OpenIssueData : IPMS_OpenIssueData { }
    [ComImport, Guid("33F27311-A4B0-3FE4-AC3A-0436500DE611"), CoClass(typeof(PMS_OpenIssuesCollectionClass)), DefaultMember("Item")]
    public interface PMS_OpenIssuesCollection : IPMS_OpenIssuesCollection { }
    [ComImport, Guid("56F5BD0F-535B-3E26-BB38-5D28374FC71A"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface PM_OpenIssueData { }
    [ComImport, Guid("E0998B10-2E66-3BF4-AD80-8A4A27854F18"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface PM_StageAttachement : IPM_StageAttachement { }
    [ComImport, Guid("E9877598-1807-379F-B4BF-E6D2D969B566"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface PM_StageData : IPM_StageData { }
    [ComImport, Guid("C5030D61-A2D0-3398-A1A6-D504FE5F2E9D"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface PM_SubprojectDocumentParams : IPM_SubprojectDocumentParams { }
    [ComImport, Guid("272CBC41-3D29-36F3-B025-8A0B4DBC95A1"), CoClass(typeof(PaymentAmountParamsClass))]
    public interface PaymentAmountParams : IPaymentAmountParams { }
    [ComImport, Guid("8B5D2872-D187-344E-B5A0-CB62E7A89798"), CoClass(typeof(PaymentAmountParamsCollectionClass)), DefaultMember("Item")]
    public interface PaymentAmountParamsCollection : IPaymentAmountParamsCollection { }
    [ComImport, Guid("677D7192-817B-3DBC-B5E0-C939991EC8A0"), CoClass(typeof(PaymentBPCodeClass))]
    public interface PaymentBPCode : IPaymentBPCode { }
    [ComImport, Guid("C3154E9E-AF75-33BA-AADE-09D7E4A63EE9"), CoClass(typeof(PaymentBlockClass))]
    public interface PaymentBlock : IPaymentBlock { }
    [ComImport, Guid("A7E21786-7099-38E1-961C-38B63AA95BC4"), CoClass(typeof(PaymentBlockParamsClass))]
    public interface PaymentBlockParams : IPaymentBlockParams { }
    [ComImport, Guid("A4DF2817-254B-3949-BDAB-F46305638B03"), CoClass(typeof(PaymentBlocksParamsClass)), DefaultMember("Item")]
    public interface PaymentBlocksParams : IPaymentBlocksParams { }
    [ComImport, Guid("F1E30EB7-9AD4-350A-9DAF-A5EE741D3E5F"), CoClass(typeof(PaymentBlocksServiceClass))]
    public interface PaymentBlocksService : IPaymentBlocksService { }
    [ComImport, Guid("583EF59A-5717-3781-8CB4-9F7B11DD0BA7"), CoClass(typeof(PaymentCalculationServiceClass))]
    public interface PaymentCalculationService : IPaymentCalculationService { }
    [ComImport, Guid("0454468C-2BAE-34C0-84C4-37F84CD5C796"), CoClass(typeof(PaymentInvoiceEntriesClass)), DefaultMember("Item")]
    public interface PaymentInvoiceEntries : IPaymentInvoiceEntries { }
    [ComImport, Guid("F6F27E68-5E75-3B41-84A0-FB40E1A1FBF8"), CoClass(typeof(PaymentInvoiceEntryClass))]
    public interface PaymentInvoiceEntry : IPaymentInvoiceEntry { }
    [ComImport, Guid("327165AC-FBE1-3C7A-BB5A-E44739DAB246"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface RclRecurringTransaction : IRclRecurringTransaction { }
    [ComImport, Guid("6D27B5BE-6B7F-30E0-A357-EB3FF86D20AF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface RclRecurringTransactionParams : IRclRecurringTransactionParams { }
    [ComImport, Guid("F9B15100-3277-3041-A446-C085D0B66D36"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface Recipient : IRecipient { }
    [ComImport, Guid("036C142A-CDC1-3AA9-81BD-DD6335A28BFA"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ReconciliationBankStatementLine : IReconciliationBankStatementLine { }
    [ComImport, Guid("A418B50A-B896-3888-89F3-E0BFC7392EB9"), CoClass(typeof(ReportLayoutClass))]
    public interface ReportLayout : IReportLayout { }
    [ComImport, Guid("FB2BE770-583B-3C70-8282-5B4324A86F42"), CoClass(typeof(ReportLayoutItemClass))]
    public interface ReportLayoutItem : IReportLayoutItem { }
    [ComImport, Guid("9D38F529-61D2-31FB-B175-CC9979FED509"), CoClass(typeof(ReportLayoutItemsClass))]
    public interface ReportLayoutItems : IReportLayoutItems { }
    [ComImport, Guid("59CFC409-8C91-3E2C-9B13-368EFFF30A51"), CoClass(typeof(ReportLayoutParamsClass))]
    public interface ReportLayoutParams : IReportLayoutParams { }
    [ComImport, Guid("583AAEF0-0254-32E5-857B-C22B849A75F9"), CoClass(typeof(ReportLayoutPrintParamsClass))]
    public interface ReportLayoutPrintParams : IReportLayoutPrintParams { }
    [ComImport, Guid("C890C2B6-B879-3E47-BC76-DC3444317149"), CoClass(typeof(ReportLayout_TranslationLineClass))]
    public interface ReportLayout_TranslationLine : IReportLayout_TranslationLine { }
    [ComImport, Guid("7E7E2023-8E9E-38C9-9659-7A35A51B8169"), CoClass(typeof(ReportLayout_TranslationLinesClass))]
    public interface ReportLayout_TranslationLines : IReportLayout_TranslationLines { }
    [ComImport, Guid("D0CE9AC0-63BF-3B69-A2E7-228439450547"), CoClass(typeof(ReportLayoutsParamsClass))]
    public interface ReportLayoutsParams : IReportLayoutsParams { }
    [ComImport, Guid("7C47D3E0-27A4-3699-9FD7-1F763A3A2E96"), CoClass(typeof(ReportLayoutsServiceClass))]
    public interface ReportLayoutsService : IReportLayoutsService { }
    [ComImport, Guid("D59BC972-2F99-3E78-8A76-6BF816A299CD"), CoClass(typeof(ResourceClass))]
    public interface Resource : IResource { }
    [ComImport, Guid("918DDD12-92E1-32CD-A248-DC446B9FE865"), CoClass(typeof(ResourceCapacityWithFilterParamsClass))]
    public interface ResourceCapacityWithFilterParams : IResourceCapacityWithFilterParams { }
    [ComImport, Guid("3646CDFE-B31A-33A2-BB87-EBE92BD450EA"), CoClass(typeof(ResourceDailyCapacitiesClass))]
    public interface ResourceDailyCapacities : IResourceDailyCapacities { }
    [ComImport, Guid("18DA0421-DEE4-35E3-8441-702ACDC5B4EF"), CoClass(typeof(ResourceDailyCapacityClass))]
    public interface ResourceDailyCapacity : IResourceDailyCapacity { }
    [ComImport, Guid("B32D2E31-0B6D-3DAD-80D1-87FC34B93C78"), CoClass(typeof(ResourceEmployeeClass))]
    public interface ResourceEmployee : IResourceEmployee { }
    [ComImport, Guid("1C1DD566-E6C1-3AAB-8FF4-49B4AAE9D8C1"), CoClass(typeof(ResourceEmployeesClass))]
    public interface ResourceEmployees : IResourceEmployees { }
    [ComImport, Guid("2C62D846-A6FE-339E-938E-20B5CB9E8F84"), CoClass(typeof(ResourceFixedAssetClass))]
    public interface ResourceFixedAsset : IResourceFixedAsset { }
    [ComImport, Guid("19F4D61B-8311-3519-8405-5A0A7293DB33"), CoClass(typeof(ResourceFixedAssetsClass))]
    public interface ResourceFixedAssets : IResourceFixedAssets { }
    [ComImport, Guid("55F01747-0C96-31B8-A07D-F55728D5ED6F"), CoClass(typeof(ResourceGroupClass))]
    public interface ResourceGroup : IResourceGroup { }
    [ComImport, Guid("37D7F297-722C-306D-8DCD-73F2B4AB6D85"), CoClass(typeof(ResourceGroupParamsClass))]
    public interface ResourceGroupParams : IResourceGroupParams { }
    [ComImport, Guid("864F5B70-89A9-35F8-A208-8EE04D308E73"), CoClass(typeof(ResourceGroupParamsCollectionClass))]
    public interface ResourceGroupParamsCollection : IResourceGroupParamsCollection { }
    [ComImport, Guid("0B6E4314-BDAB-36B3-A246-7162AC78848E"), CoClass(typeof(ResourceGroupsServiceClass))]
    public interface ResourceGroupsService : IResourceGroupsService { }
    [ComImport, Guid("58D7B5B0-7C73-39A2-B3AE-826F1F45612A"), CoClass(typeof(ResourceParamsClass))]
    public interface ResourceParams : IResourceParams { }
    [ComImport, Guid("C3910D13-27E2-3885-AEF3-B71F730FFF2A"), CoClass(typeof(ResourceParamsCollectionClass)), DefaultMember("Item")]
    public interface ResourceParamsCollection : IResourceParamsCollection { }
    [ComImport, Guid("116B505B-4640-3A15-A057-17EB0E889C81"), CoClass(typeof(ResourcePropertiesServiceClass))]
    public interface ResourcePropertiesService : IResourcePropertiesService { }
    [ComImport, Guid("92DC83E7-DF27-39DF-8C3F-18C513C6352C"), CoClass(typeof(ResourcePropertyClass))]
    public interface ResourceProperty : IResourceProperty { }
    [ComImport, Guid("79D3EAF5-E3F2-3714-A579-CA08131310A4"), CoClass(typeof(ResourcePropertyParamsClass))]
    public interface ResourcePropertyParams : IResourcePropertyParams { }
    [ComImport, Guid("8865CE0F-578A-3319-917B-1554A79BA40A"), CoClass(typeof(ResourcePropertyParamsCollectionClass)), DefaultMember("Item")]
    public interface ResourcePropertyParamsCollection : IResourcePropertyParamsCollection { }
    [ComImport, Guid("1246839A-BFD5-3DE6-9F9A-33F0032B0432"), CoClass(typeof(ResourceWarehouseClass))]
    public interface ResourceWarehouse : IResourceWarehouse { }
    [ComImport, Guid("4190B8EF-2827-3863-8D6C-04ADD7A5FE3E"), CoClass(typeof(ResourceWarehousesClass)), DefaultMember("Item")]
    public interface ResourceWarehouses : IResourceWarehouses { }
    [ComImport, Guid("298530F3-6CE4-376C-8E6D-3F7AEC681BC2"), CoClass(typeof(SalesAppSettingClass))]
    public interface SalesAppSetting : ISalesAppSetting { }
    [ComImport, Guid("532F4ECB-FFE4-3CAE-809C-89B56A8A8C4E"), CoClass(typeof(SalesAppSettingParamsClass))]
    public interface SalesAppSettingParams : ISalesAppSettingParams { }
    [ComImport, Guid("FADD89E8-A937-3DD3-AE95-F1277744801F"), CoClass(typeof(SalesForecastClass))]
    public interface SalesForecast : ISalesForecast { }
    [ComImport, Guid("C06C7C94-59FB-3BE9-B217-A7167E46E66A"), CoClass(typeof(SalesForecast_LinesClass))]
    public interface SalesForecast_Lines : ISalesForecast_Lines { }
    [ComImport, Guid("F7CB7DBD-C4F2-34F6-B1A3-9A31A1958C0D"), CoClass(typeof(SalesOpportunitiesClass))]
    public interface SalesOpportunities : ISalesOpportunities { }
    [ComImport, Guid("FAC88321-9395-36C4-B5AB-204FBE792F36"), CoClass(typeof(SalesOpportunitiesCompetitionClass))]
    public interface SalesOpportunitiesCompetition : ISalesOpportunitiesCompetition { }
    [ComImport, Guid("F0D25536-C78A-3C38-AC90-44A2491A061E"), CoClass(typeof(SalesOpportunitiesInterestsClass))]
    public interface SalesOpportunitiesInterests : ISalesOpportunitiesInterests { }
    [ComImport, Guid("C8CD34B2-5FF3-3881-B6A5-9EF8027FE572"), CoClass(typeof(SalesOpportunitiesLinesClass))]
    public interface SalesOpportunitiesLines : ISalesOpportunitiesLines { }
    [ComImport, Guid("F5EFF2EF-95DC-31D5-BE94-A554AE957003"), CoClass(typeof(SalesOpportunitiesPartnersClass))]
    public interface SalesOpportunitiesPartners : ISalesOpportunitiesPartners { }
    [ComImport, Guid("11EF4B0E-BF73-3CAE-9FAC-0F47B54E4E5A"), CoClass(typeof(SalesOpportunitiesReasonsClass))]
    public interface SalesOpportunitiesReasons : ISalesOpportunitiesReasons { }
    [ComImport, Guid("B7640D8D-120C-3D53-B6A1-576383DC6CA6"), CoClass(typeof(SalesOpportunityCompetitorSetupClass))]
    public interface SalesOpportunityCompetitorSetup : ISalesOpportunityCompetitorSetup { }
    [ComImport, Guid("AD138EF7-CDC9-33C5-99DE-ECF0022438AB"), CoClass(typeof(SalesOpportunityCompetitorSetupParamsClass))]
    public interface SalesOpportunityCompetitorSetupParams : ISalesOpportunityCompetitorSetupParams { }
    [ComImport, Guid("1548ACDD-03D4-3327-A440-6F6A1E9C2423"), CoClass(typeof(SalesOpportunityCompetitorSetupParamsCollectionClass)), DefaultMember("Item")]
    public interface SalesOpportunityCompetitorSetupParamsCollection : ISalesOpportunityCompetitorSetupParamsCollection { }
    [ComImport, Guid("DE1A65E5-48A8-311F-B837-6D5985A9654A"), CoClass(typeof(SalesOpportunityCompetitorsSetupServiceClass))]
    public interface SalesOpportunityCompetitorsSetupService : ISalesOpportunityCompetitorsSetupService { }
    [ComImport, Guid("0AB6C5FC-21F4-3599-9CBF-702C1266C102"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface Section { }
    [ComImport, Guid("5804E02E-D677-3F35-B6A8-EBC93956614B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface SectionParams { }
    [ComImport, Guid("A1355FC1-949F-3240-B9C6-EAAA5181146C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface SectionsParams { }
    [ComImport, Guid("DDD8996B-B5F9-3262-B19D-FC554FC8BCDF"), CoClass(typeof(SectionsServiceClass))]
    public interface SectionsService : ISectionsService { }
    [ComImport, Guid("9D8002CE-5A92-3234-9F34-6FB4A8CC8281"), CoClass(typeof(SensitiveDataAccessClass))]
    public interface SensitiveDataAccess : ISensitiveDataAccess { }
    [ComImport, Guid("DEA5C29E-5C3A-357D-B96A-D18C78CBA2A5"), CoClass(typeof(SensitiveDataAccessServiceClass))]
    public interface SensitiveDataAccessService : ISensitiveDataAccessService { }
    [ComImport, Guid("5DDE589B-345B-315E-BB94-8CED84E497A7"), CoClass(typeof(SerialNumberDetailClass))]
    public interface SerialNumberDetail : ISerialNumberDetail { }
    [ComImport, Guid("9EABF3B6-5344-3B75-8CDC-0412E0DAC81B"), CoClass(typeof(SerialNumberDetailParamsClass))]
    public interface SerialNumberDetailParams : ISerialNumberDetailParams { }
    [ComImport, Guid("D603311B-9EB6-3B0E-B678-5A3EC3AFCF4D"), CoClass(typeof(SerialNumberDetailsServiceClass))]
    public interface SerialNumberDetailsService : ISerialNumberDetailsService { }
    [ComImport, Guid("EA575C7A-6E3E-3503-8A1C-BA51A9E9FDA8"), CoClass(typeof(SerialNumbersClass))]
    public interface SerialNumbers : ISerialNumbers { }
    [ComImport, Guid("33DAAC29-7826-3D83-80A9-FD7D27A08CFF"), CoClass(typeof(SeriesClass))]
    public interface Series : ISeries { }
    [ComImport, Guid("94EAA5D6-51C6-343F-9CC5-04F3FBB146E6"), CoClass(typeof(SeriesCollectionClass)), DefaultMember("Item")]
    public interface SeriesCollection : ISeriesCollection { }
    [ComImport, Guid("7F07A729-0144-3F77-8C8D-8A46F25CE891"), CoClass(typeof(SeriesLineClass))]
    public interface SeriesLine : ISeriesLine { }
    [ComImport, Guid("6B2E6CA0-144C-3718-B17B-D4CA0D2BDACF"), CoClass(typeof(SeriesLinesClass)), DefaultMember("Item")]
    public interface SeriesLines : ISeriesLines { }
    [ComImport, Guid("8EE914E0-1099-3497-8921-ED35CFD73822"), CoClass(typeof(SeriesParamsClass))]
    public interface SeriesParams : ISeriesParams { }
    [ComImport, Guid("2FDE10E5-DA3A-341E-8E3B-7B35F8173E4F"), CoClass(typeof(SeriesServiceClass))]
    public interface SeriesService : ISeriesService { }
    [ComImport, Guid("35458846-F4B3-3439-9B98-8D7379513FD4"), CoClass(typeof(ServiceAppReportClass))]
    public interface ServiceAppReport : IServiceAppReport { }
    [ComImport, Guid("7F933AE8-CE3A-3AE0-AFB6-8AB942FE313A"), CoClass(typeof(ServiceAppReportContentClass))]
    public interface ServiceAppReportContent : IServiceAppReportContent { }
    [ComImport, Guid("00B1F06E-F9E0-367A-A4D3-2E6A857A4FA2"), CoClass(typeof(ServiceAppReportParamsClass))]
    public interface ServiceAppReportParams : IServiceAppReportParams { }
    [ComImport, Guid("F438868E-1083-330A-9B8C-287109EFE479"), CoClass(typeof(ServiceCallActivitiesClass))]
    public interface ServiceCallActivities : IServiceCallActivities { }
    [ComImport, Guid("DDB26239-657D-3FBA-9CD6-F5FA0114025D"), CoClass(typeof(ServiceCallInventoryExpensesClass))]
    public interface ServiceCallInventoryExpenses : IServiceCallInventoryExpenses { }
    [ComImport, Guid("FE1AF608-344D-301F-B281-36620C148156"), CoClass(typeof(ServiceCallOriginClass))]
    public interface ServiceCallOrigin : IServiceCallOrigin { }
    [ComImport, Guid("BCF69EE5-DE26-3174-A4D8-F4D9B5C1F020"), CoClass(typeof(ServiceCallOriginParamsClass))]
    public interface ServiceCallOriginParams : IServiceCallOriginParams { }
    [ComImport, Guid("012B2A4D-7C8D-3EFE-83F8-461ABE807210"), CoClass(typeof(ServiceCallOriginParamsCollectionClass)), DefaultMember("Item")]
    public interface ServiceCallOriginParamsCollection : IServiceCallOriginParamsCollection { }
    [ComImport, Guid("F3F0A1FA-DF7B-3C1A-8D92-3970D3C078FB"), CoClass(typeof(ServiceCallOriginsServiceClass))]
    public interface ServiceCallOriginsService : IServiceCallOriginsService { }
    [ComImport, Guid("43179203-B319-3DCA-A24D-F93A31D694F9"), CoClass(typeof(ServiceCallProblemSubTypeClass))]
    public interface ServiceCallProblemSubType : IServiceCallProblemSubType { }
    [ComImport, Guid("3E8B3F4E-53E8-38A5-9572-288697E6D98F"), CoClass(typeof(ServiceCallProblemSubTypeParamsClass))]
    public interface ServiceCallProblemSubTypeParams : IServiceCallProblemSubTypeParams { }
    [ComImport, Guid("FEC2156B-F749-3C9D-ABD4-E5369885AF73"), CoClass(typeof(ServiceCallProblemSubTypeParamsCollectionClass)), DefaultMember("Item")]
    public interface ServiceCallProblemSubTypeParamsCollection : IServiceCallProblemSubTypeParamsCollection { }
    [ComImport, Guid("58714211-3931-3DA7-AD00-824EF0ED6757"), CoClass(typeof(ServiceCallProblemSubTypesServiceClass))]
    public interface ServiceCallProblemSubTypesService : IServiceCallProblemSubTypesService { }
    [ComImport, Guid("92796AB8-52FA-3490-917B-1C334686A4FD"), CoClass(typeof(ServiceCallProblemTypeClass))]
    public interface ServiceCallProblemType : IServiceCallProblemType { }
    [ComImport, Guid("EA9F0DBA-9A2D-38B0-974F-15D2345CF69E"), CoClass(typeof(ServiceCallProblemTypeParamsClass))]
    public interface ServiceCallProblemTypeParams : IServiceCallProblemTypeParams { }
    [ComImport, Guid("8BA807C1-D985-3FD4-97E5-2E394674EBB9"), CoClass(typeof(ServiceCallProblemTypeParamsCollectionClass)), DefaultMember("Item")]
    public interface ServiceCallProblemTypeParamsCollection : IServiceCallProblemTypeParamsCollection { }
    [ComImport, Guid("072D6E07-7270-3AF1-AE82-7330720D19F4"), CoClass(typeof(ServiceCallProblemTypesServiceClass))]
    public interface ServiceCallProblemTypesService : IServiceCallProblemTypesService { }
    [ComImport, Guid("DBB8F600-26EF-398B-8902-D17BF6AC4D7A"), CoClass(typeof(ServiceCallSchedulingsClass))]
    public interface ServiceCallSchedulings : IServiceCallSchedulings { }
    [ComImport, Guid("C826728A-306E-3317-9400-F2B1A0171675"), CoClass(typeof(ServiceCallSolutionStatusClass))]
    public interface ServiceCallSolutionStatus : IServiceCallSolutionStatus { }
    [ComImport, Guid("5D7C7EC5-374B-33E9-AD50-6CE3C87DB6D2"), CoClass(typeof(ServiceCallSolutionStatusParamsClass))]
    public interface ServiceCallSolutionStatusParams : IServiceCallSolutionStatusParams { }
    [ComImport, Guid("93654781-6337-3F29-9F50-4914734919D4"), CoClass(typeof(ServiceCallSolutionStatusParamsCollectionClass)), DefaultMember("Item")]
    public interface ServiceCallSolutionStatusParamsCollection : IServiceCallSolutionStatusParamsCollection { }
    [ComImport, Guid("213AB951-86F6-305F-8701-E683715B393E"), CoClass(typeof(ServiceCallSolutionStatusServiceClass))]
    public interface ServiceCallSolutionStatusService : IServiceCallSolutionStatusService { }
    [ComImport, Guid("FB6D2480-C06B-364F-88B2-1AB6CAD7D919"), CoClass(typeof(ServiceCallSolutionsClass))]
    public interface ServiceCallSolutions : IServiceCallSolutions { }
    [ComImport, Guid("2B03C6C0-E09B-32F7-9780-591153B02D28"), CoClass(typeof(ServiceCallStatusClass))]
    public interface ServiceCallStatus : IServiceCallStatus { }
    [ComImport, Guid("1BD57FA1-1BFD-32FE-ADED-B2BBE51D3A35"), CoClass(typeof(ServiceCallStatusParamsClass))]
    public interface ServiceCallStatusParams : IServiceCallStatusParams { }
    [ComImport, Guid("5516F365-2A1D-34A8-9A5D-D37EDFC38038"), CoClass(typeof(ServiceCallStatusParamsCollectionClass)), DefaultMember("Item")]
    public interface ServiceCallStatusParamsCollection : IServiceCallStatusParamsCollection { }
    [Guid("FCA74A90-3EEC-3D28-B214-7B6563CD3CBC")]
    public enum ServiceCallStatusServiceDataInterfaces { }
    [ComImport, Guid("05B412D2-3F60-32AF-8DFB-F1695F16EEA8"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ServiceCallTypeParams : IServiceCallTypeParams { }
    [ComImport, Guid("E72D2AC4-A19F-34BB-BBEE-D9894ABF5276"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface ShowDifferenceParams { }
    [ComImport, Guid("A0D04F3E-60CD-353C-82D7-2692288B86C9"), CoClass(typeof(TargetGroupClass))]
    public interface TargetGroup : ITargetGroup { }
    [ComImport, Guid("ED639CB8-FC43-3578-8EBD-EC0A4F57FE24"), CoClass(typeof(TargetGroupParamsClass))]
    public interface TargetGroupParams : ITargetGroupParams { }
    [ComImport, Guid("00636659-2062-318D-8952-204557C413BD"), CoClass(typeof(TargetGroupsDetailClass))]
    public interface TargetGroupsDetail : ITargetGroupsDetail { }
    [ComImport, Guid("509948F3-B4F7-3777-A17C-75E55CFFB595"), CoClass(typeof(TargetGroupsDetailsClass)), DefaultMember("Item")]
    public interface TargetGroupsDetails : ITargetGroupsDetails { }
    [ComImport, Guid("EBA25718-4CD6-3682-A8DF-7BCC689F31D1"), CoClass(typeof(TargetGroupsParamsClass)), DefaultMember("Item")]
    public interface TargetGroupsParams : ITargetGroupsParams { }
    [ComImport, Guid("47F08E1E-38CF-3AB3-94C3-CEFCFF065FCE"), CoClass(typeof(TargetGroupsServiceClass))]
    public interface TargetGroupsService : ITargetGroupsService { }
    [ComImport, Guid("A1AD3C55-E238-3CCF-87C2-C87491A09F8D"), CoClass(typeof(TaxCodeDeterminationClass))]
    public interface TaxCodeDetermination : ITaxCodeDetermination { }
    [ComImport, Guid("E86388DD-AB4C-37B4-B642-862F46995DC3"), CoClass(typeof(TaxCodeDeterminationParamsClass))]
    public interface TaxCodeDeterminationParams : ITaxCodeDeterminationParams { }
    [ComImport, Guid("9F8491AB-3BBA-3D58-8868-C713E032AF13"), CoClass(typeof(TaxCodeDeterminationTCDClass))]
    public interface TaxCodeDeterminationTCD : ITaxCodeDeterminationTCD { }
    [ComImport, Guid("9042B3D0-9F78-3507-B36F-BABB34A52319"), CoClass(typeof(TaxCodeDeterminationTCDByUsageClass))]
    public interface TaxCodeDeterminationTCDByUsage : ITaxCodeDeterminationTCDByUsage { }
    [ComImport, Guid("8BF709C6-E028-34AB-B963-03AD6E277603"), CoClass(typeof(TaxCodeDeterminationTCDByUsagesClass)), DefaultMember("Item")]
    public interface TaxCodeDeterminationTCDByUsages : ITaxCodeDeterminationTCDByUsages { }
    [ComImport, Guid("35AC601A-9F44-3CFD-8EA7-A78B9A34908F"), CoClass(typeof(TaxCodeDeterminationTCDDefaultWTClass))]
    public interface TaxCodeDeterminationTCDDefaultWT : ITaxCodeDeterminationTCDDefaultWT { }
    [ComImport, Guid("21E48BE0-7B35-3DC5-BC9E-9B29C007B238"), CoClass(typeof(TaxCodeDeterminationTCDDefaultWTsClass)), DefaultMember("Item")]
    public interface TaxCodeDeterminationTCDDefaultWTs : ITaxCodeDeterminationTCDDefaultWTs { }
    [ComImport, Guid("0A6EE3C8-0553-3082-A086-93CDA12DB48E"), CoClass(typeof(TaxCodeDeterminationTCDKeyFieldClass))]
    public interface TaxCodeDeterminationTCDKeyField : ITaxCodeDeterminationTCDKeyField { }
    [ComImport, Guid("E20794A7-E234-356B-91F1-964E3BED2BFF"), CoClass(typeof(TaxCodeDeterminationTCDKeyFieldsClass)), DefaultMember("Item")]
    public interface TaxCodeDeterminationTCDKeyFields : ITaxCodeDeterminationTCDKeyFields { }
    [ComImport, Guid("420C1819-FFFB-3EC9-8CA8-8055DAD98E5E"), CoClass(typeof(TaxCodeDeterminationTCDParamsClass))]
    public interface TaxCodeDeterminationTCDParams : ITaxCodeDeterminationTCDParams { }
    [ComImport, Guid("31EB86AB-73D6-321E-A5DD-38DBD9C0DAA2"), CoClass(typeof(TaxCodeDeterminationTCDPeriodClass))]
    public interface TaxCodeDeterminationTCDPeriod : ITaxCodeDeterminationTCDPeriod { }
    [ComImport, Guid("70D13AEB-710E-3A7F-B4E7-D302BB11D234"), CoClass(typeof(TaxCodeDeterminationTCDPeriodsClass)), DefaultMember("Item")]
    public interface TaxCodeDeterminationTCDPeriods : ITaxCodeDeterminationTCDPeriods { }
    [ComImport, Guid("861E8290-35E3-3F83-9822-FD9198E6BCF4"), CoClass(typeof(TaxCodeDeterminationTCDValueClass))]
    public interface TaxCodeDeterminationTCDValue : ITaxCodeDeterminationTCDValue { }
    [ComImport, Guid("1F40CE29-F29A-37EE-86A4-571ECB84078B"), CoClass(typeof(TaxCodeDeterminationTCDValuesClass)), DefaultMember("Item")]
    public interface TaxCodeDeterminationTCDValues : ITaxCodeDeterminationTCDValues { }
    [ComImport, Guid("A4F7DE7C-88DC-3FC1-8B07-CE93E0DCE8D3"), CoClass(typeof(TaxInvoice_LinesClass))]
    public interface TaxInvoice_Lines : ITaxInvoice_Lines { }
    [ComImport, Guid("1C20AF58-61F0-34D7-AC5B-B6EBBD38CEDD"), CoClass(typeof(TaxInvoice_OperationCodesClass))]
    public interface TaxInvoice_OperationCodes : ITaxInvoice_OperationCodes { }
    [ComImport, Guid("21482A1F-881E-3A5D-9E37-5E88925AB7DA"), CoClass(typeof(TaxInvoicesClass))]
    public interface TaxInvoices : ITaxInvoices { }
    [ComImport, Guid("D8D6467A-B598-3324-A48C-62FCE62E47D0"), CoClass(typeof(TaxJurisdictionsClass))]
    public interface TaxJurisdictions : ITaxJurisdictions { }
    [ComImport, Guid("DC706175-50A8-3F74-8B61-B8ADB9174570"), CoClass(typeof(TaxReportAccountClass))]
    public interface TaxReportAccount : ITaxReportAccount { }
    [ComImport, Guid("8E6C09A2-A6DB-331B-B2DF-EA11AA338779"), CoClass(typeof(TaxReportAccountsClass))]
    public interface TaxReportAccounts : ITaxReportAccounts { }
    [ComImport, Guid("1351ABB6-090A-37C3-A39E-5A8F6818F758"), CoClass(typeof(TaxReportBusinessPartnerClass))]
    public interface TaxReportBusinessPartner : ITaxReportBusinessPartner { }
    [ComImport, Guid("6CCAA275-43CA-3B3A-BACF-B02AE886AF7F"), CoClass(typeof(TaxReportBusinessPartnersClass))]
    public interface TaxReportBusinessPartners : ITaxReportBusinessPartners { }
    [ComImport, Guid("78BBE25D-BC48-3ABC-A8BA-558A01B64608"), CoClass(typeof(TaxReportDocumentClass))]
    public interface TaxReportDocument : ITaxReportDocument { }
    [ComImport, Guid("90B05C40-7436-3B7A-8FA5-F51121AF6EBC"), CoClass(typeof(TaxReportDocumentsClass))]
    public interface TaxReportDocuments : ITaxReportDocuments { }
    [ComImport, Guid("6771A005-D7BB-3E80-A328-0A3DCE7160D7"), CoClass(typeof(TaxReportFilterClass))]
    public interface TaxReportFilter : ITaxReportFilter { }
    [ComImport, Guid("6DFDFDD8-FF73-3ACC-BFF8-CA2E0445DE18"), CoClass(typeof(TaxReportFilterParamsClass))]
    public interface TaxReportFilterParams : ITaxReportFilterParams { }
    [ComImport, Guid("045B9295-5FCF-3458-8311-F7EC5C06E0EF"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface TerminationReason { }
    [ComImport, Guid("048F4CBA-C99C-3376-8A4F-BEEFBE7D72E7"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface TerminationReasonParams { }
    [ComImport, Guid("04A826F9-FDE6-3B25-9269-14858F5FA621"), CoClass(typeof(TerminationReasonParamsCollectionClass))]
    public interface TerminationReasonParamsCollection : ITerminationReasonParamsCollection { }
    [ComImport, Guid("51A277E1-4AFF-336E-8B6A-9F1E961741B6"), CoClass(typeof(TerminationReasonServiceClass))]
    public interface TerminationReasonService : ITerminationReasonService { }
    [ComImport, Guid("07229017-C289-33DD-B992-73F65AD73F83"), CoClass(typeof(TerritoriesClass))]
    public interface Territories : ITerritories { }
    [ComImport, Guid("442D5E7C-FDD1-3C78-951E-0C14EC92FBF4"), CoClass(typeof(TrackingNoteClass))]
    public interface TrackingNote : ITrackingNote { }
    [ComImport, Guid("3F3BCAE8-0DD2-3141-915B-F69FC3993823"), CoClass(typeof(TrackingNoteBrokerClass))]
    public interface TrackingNoteBroker : ITrackingNoteBroker { }
    [ComImport, Guid("D31298E4-559C-3E27-883A-C27606885D58"), CoClass(typeof(TrackingNoteBrokerCollectionClass))]
    public interface TrackingNoteBrokerCollection : ITrackingNoteBrokerCollection { }
    [ComImport, Guid("DB13D3B4-6E2D-31BA-9017-4E01697F7E59"), CoClass(typeof(TrackingNoteItemClass))]
    public interface TrackingNoteItem : ITrackingNoteItem { }
    [ComImport, Guid("26C815A2-CCFE-37CC-9CE8-9A5042D5F788"), CoClass(typeof(TrackingNoteItemCollectionClass))]
    public interface TrackingNoteItemCollection : ITrackingNoteItemCollection { }
    [ComImport, Guid("B25BA8AA-9528-308F-B4BE-16A93B03E1E9"), CoClass(typeof(TrackingNoteParamsClass))]
    public interface TrackingNoteParams : ITrackingNoteParams { }
    [ComImport, Guid("AE0010C3-F87C-3EC1-9EF5-CFCCEA80C90F"), CoClass(typeof(TrackingNoteParamsCollectionClass))]
    public interface TrackingNoteParamsCollection : ITrackingNoteParamsCollection { }
    [Guid("35AA9C09-D289-3C75-BB31-7202A67E2EB1")]
    public enum TrackingNotesServiceDataInterfaces { }
    [ComImport, Guid("E952941A-6D6C-31A1-B7AF-503092B1F456"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface TransactionCode : ITransactionCode { }
    [ComImport, Guid("99B322AE-21DF-307C-948C-F1B0F68FE655"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface TransactionCodeParams : ITransactionCodeParams { }
    [ComImport, Guid("CB1C1864-54B5-338A-8606-F29663E0F6CD"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface TransactionCodeParamsCollection : ITransactionCodeParamsCollection { }
    [Guid("8073B371-B828-321C-B341-FC9915CBAB49")]
    public enum TransactionCodesServiceDataInterfaces { }
    [ComImport, Guid("36D07B4F-D945-3B02-A793-C1BD982C9D39"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface TransportationDocumentData : ITransportationDocumentData { }
    [ComImport, Guid("AE45B865-0103-3631-A06A-4B5FCCF491B3"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface UserGroupParams { }
    [ComImport, Guid("30BB0125-2595-33BD-80A0-8897F7A63045"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface UserMenuItem : IUserMenuItem { }
    [ComImport, Guid("EF921A07-8D37-3C20-9E0D-1C40FA9C0D48"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface UserMenuItems : IUserMenuItems { }
    [ComImport, Guid("48EBE67B-8043-3EB5-B5E6-2BBE58F0AF43"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface UserMenuParams : IUserMenuParams { }
    [Guid("92CFAB80-28B4-349C-A0F5-F1EF86896FC8")]
    public enum UserMenuServiceDataInterfaces { }
    [ComImport, Guid("04081F98-42DF-33E9-9674-210A5C11EB70"), CoClass(typeof(UserObjectMD_ChildTablesClass))]
    public interface UserObjectMD_ChildTables : IUserObjectMD_ChildTables { }
    [ComImport, Guid("0B1EF756-2B83-3294-80E8-42872579A986"), CoClass(typeof(UserObjectMD_EnhancedFormColumnsClass))]
    public interface UserObjectMD_EnhancedFormColumns : IUserObjectMD_EnhancedFormColumns { }
    [ComImport, Guid("207EB69F-D796-3234-97B1-B9F040066076"), CoClass(typeof(UserObjectMD_FindColumnsClass))]
    public interface UserObjectMD_FindColumns : IUserObjectMD_FindColumns { }
    [ComImport, Guid("E4ABCC43-FF35-39BF-94AC-B23106308689"), CoClass(typeof(UserObjectMD_FormColumnsClass))]
    public interface UserObjectMD_FormColumns : IUserObjectMD_FormColumns { }
    [ComImport, Guid("A9F21383-DEE0-318B-88F8-BA01D80DD404"), CoClass(typeof(UserObjectsMDClass))]
    public interface UserObjectsMD : IUserObjectsMD { }
    [ComImport, Guid("6B2A0D05-36EA-314D-9B80-4B22B9F16D03"), CoClass(typeof(UserPermissionClass))]
    public interface UserPermission : IUserPermission { }
    [ComImport, Guid("6D286A97-113E-30ED-AA07-13B42B0A133B"), CoClass(typeof(UserPermissionFormsClass))]
    public interface UserPermissionForms : IUserPermissionForms { }
    [ComImport, Guid("163C3EBA-AE35-378D-BEA4-4FAF2F3BD8B1"), CoClass(typeof(UserPermissionTreeClass))]
    public interface UserPermissionTree : IUserPermissionTree { }
    [ComImport, Guid("ECBD5F95-EECB-378D-9B9D-E4CB876F4160"), CoClass(typeof(UserQueriesClass))]
    public interface UserQueries : IUserQueries { }
    [ComImport, Guid("2F29AD7B-680A-3007-959F-9915AFE8C088"), CoClass(typeof(UserTableClass))]
    public interface UserTable : IUserTable { }
    [ComImport, Guid("2D26BEFD-1226-3A9B-AE01-8463036418A9"), CoClass(typeof(UserTablesClass)), DefaultMember("Item")]
    public interface UserTables : IUserTables { }
    [ComImport, Guid("907E9043-96C5-3A71-B74F-8A01502EC432"), CoClass(typeof(UserTablesMDClass))]
    public interface UserTablesMD : IUserTablesMD { }
    [ComImport, Guid("1FEAFD63-90A0-37F8-A9C5-6CFF65A94898"), CoClass(typeof(UserValidValuesClass))]
    public interface UserValidValues : IUserValidValues { }
    [ComImport, Guid("4A9FE4F7-ED60-386A-8A12-ED095EF69639"), CoClass(typeof(UsersClass))]
    public interface Users : IUsers { }
    [ComImport, Guid("A1DF9771-7896-3F51-94CB-0FD014C49F76"), CoClass(typeof(VM_B1ValuesCollectionClass)), DefaultMember("Item")]
    public interface VM_B1ValuesCollection : IVM_B1ValuesCollection { }
    [ComImport, Guid("0A394636-B26A-3399-9D8B-6C087336F9B6"), CoClass(typeof(VM_B1ValuesDataClass))]
    public interface VM_B1ValuesData : IVM_B1ValuesData { }
    [ComImport, Guid("B006C05D-2CC3-3967-9400-F82FED0F3E22"), CoClass(typeof(WIPMappingClass))]
    public interface WIPMapping : IWIPMapping { }
    [ComImport, Guid("E0A206F7-321F-38DE-BD87-95AAD9FB87E0"), CoClass(typeof(WIPMappingCollectionClass))]
    public interface WIPMappingCollection : IWIPMappingCollection { }
    [ComImport, Guid("55E23A36-F448-3E06-9473-FB5231933E9F"), CoClass(typeof(WTDBPClass))]
    public interface WTDBP : IWTDBP { }
    [ComImport, Guid("091D9460-481C-3841-9B59-A07A28A81FD4"), CoClass(typeof(WTDBPCollectionClass))]
    public interface WTDBPCollection : IWTDBPCollection { }
    [ComImport, Guid("5B270A1D-06E9-3985-8832-5D322C527BFC"), CoClass(typeof(WTDCodeClass))]
    public interface WTDCode : IWTDCode { }
    [ComImport, Guid("FA8776E4-B7B0-3B68-8EB9-AEA4D37EBC8B"), CoClass(typeof(WTDCodeParamsClass))]
    public interface WTDCodeParams : IWTDCodeParams { }
    [ComImport, Guid("1306E3D2-F526-35D8-937B-5C8963E23266"), CoClass(typeof(WTDCodeParamsCollectionClass))]
    public interface WTDCodeParamsCollection : IWTDCodeParamsCollection { }
    [ComImport, Guid("71FD2481-B9D0-3ECD-ACB1-B379BD41C76F"), CoClass(typeof(WTDEffectiveDateClass))]
    public interface WTDEffectiveDate : IWTDEffectiveDate { }
    [ComImport, Guid("C822B090-ECD6-37C3-8A64-ACB8D06F257E"), CoClass(typeof(WTDEffectiveDateCollectionClass))]
    public interface WTDEffectiveDateCollection : IWTDEffectiveDateCollection { }
    [ComImport, Guid("16916088-2909-3FBF-ABA0-61E868BDFF51"), CoClass(typeof(WTDFreightClass))]
    public interface WTDFreight : IWTDFreight { }
    [ComImport, Guid("34B73D51-E990-369E-AAF4-743F1FB8C244"), CoClass(typeof(WTDFreightCollectionClass))]
    public interface WTDFreightCollection : IWTDFreightCollection { }
    [ComImport, Guid("E8071DFD-C97B-3F78-937B-272AAFEC0292"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface WorkflowApprovalTaskListParams { }
    [ComImport, Guid("0AD8A514-27A5-3C68-9368-C3CE10A2909B"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface WorkflowTask { }
    [ComImport, Guid("24367D50-E083-3CF8-89C8-3F462F982CA8"), CoClass(typeof(WorkflowTaskCollectionClass))]
    public interface WorkflowTaskCollection : IWorkflowTaskCollection { }
    [ComImport, Guid("7F4C2D77-6DA3-3931-AAE4-1A91553C7082"), CoClass(typeof(WorkflowTaskCompleteParamsClass))]
    public interface WorkflowTaskCompleteParams : IWorkflowTaskCompleteParams { }
    [ComImport, Guid("B253CB37-588C-3554-974B-D9B9031DE9D5"), CoClass(typeof(WorkflowTaskInputObjectClass))]
    public interface WorkflowTaskInputObject : IWorkflowTaskInputObject { }
    [ComImport, Guid("28B2C457-9E7D-3C34-8CAD-707A79C75C42"), CoClass(typeof(WorkflowTaskInputObjectCollectionClass))]
    public interface WorkflowTaskInputObjectCollection : IWorkflowTaskInputObjectCollection { }
    [ComImport, Guid("299CE67B-9C36-3B43-ADF2-F944D6943B35"), CoClass(typeof(WorkflowTaskNoteClass))]
    public interface WorkflowTaskNote : IWorkflowTaskNote { }
    [ComImport, Guid("4B1992A4-101B-3F82-BEAA-5501A99258D4"), CoClass(typeof(WorkflowTaskNoteCollectionClass))]
    public interface WorkflowTaskNoteCollection : IWorkflowTaskNoteCollection { }
    [ComImport, Guid("01E64186-D26B-364A-A073-F7EF2B9D6398"), CoClass(typeof(WorkflowTaskOutputObjectClass))]
    public interface WorkflowTaskOutputObject : IWorkflowTaskOutputObject { }
    [ComImport, Guid("AE4A8B61-0F5A-3B65-BEBA-652EA024F5E2"), CoClass(typeof(WorkflowTaskOutputObjectCollectionClass))]
    public interface WorkflowTaskOutputObjectCollection : IWorkflowTaskOutputObjectCollection { }
    [ComImport, Guid("574F4CD3-D4E2-35A9-AA79-F6392E603D1F"), CoClass(typeof(WorkflowTaskServiceClass))]
    public interface WorkflowTaskService : IWorkflowTaskService { }
}
