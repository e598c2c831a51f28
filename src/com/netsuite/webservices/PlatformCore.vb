Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Base of every record sent by add and update and read back in recordList and readResponse.
    ''' Each subtype is listed in XmlInclude so that a member or parameter declared as this base is
    ''' written with an xsi:type naming the subtype and read back as that subtype. A subtype missing
    ''' from the list makes the serializer refuse it. internalId and externalId are declared by each
    ''' record, not here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaycheckJournal)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Location)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Classification)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Department)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Folder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatus)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Topic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCasePriority)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseIssue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseOrigin)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseStatus)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheet)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntry)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AssemblyUnbuild)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AssemblyBuild)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryAdjustment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PurchaseOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomTransaction)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomFieldType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomList)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecSchedule)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumber)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetCategory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriod)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StatisticalJournalEntry)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlan)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlan)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Message)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Address)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NonInventoryResaleItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Customer)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Job)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Employee)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemReceipt)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryTransfer)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(File))>  _
    Partial Public MustInherit Class Record
    End Class
    
    ''' <summary>
    ''' Base of the searchRecord parameter of search and asyncSearch. Each subtype is listed in
    ''' XmlInclude so that a member or parameter declared as this base is written with an xsi:type
    ''' naming the subtype and read back as that subtype. A subtype missing from the list makes the
    ''' serializer refuse it. The *SearchBasic classes come in through SearchRecordBasic, which
    ''' lists its own subtypes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchRecordBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GlobalAccountMappingSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GlobalAccountMappingSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingScheduleSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingScheduleSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemRevisionSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemRevisionSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecTemplateSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecTemplateSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecScheduleSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecScheduleSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingTransactionSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingTransactionSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunitySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OriginatingLeadSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingRoutingSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingRoutingSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBillSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBillSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LocationSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepartmentSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunitySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearch))>  _
    Partial Public MustInherit Class SearchRecord
    End Class
    
    ''' <summary>
    ''' Base of the entries of SearchResult.searchRowList. Each subtype is listed in XmlInclude so
    ''' that a member or parameter declared as this base is written with an xsi:type naming the
    ''' subtype and read back as that subtype. A subtype missing from the list makes the serializer
    ''' refuse it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ClassificationSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepartmentSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LocationSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingScheduleSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemRevisionSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CurrencyRateSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerMessageSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OtherNameCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NexusSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecTemplateSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OriginatingLeadSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingRoutingSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GlobalAccountMappingSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecScheduleSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunitySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingTransactionSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBillSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchRow))>  _
    Partial Public MustInherit Class SearchRow
    End Class
    
    ''' <summary>
    ''' Base of the basic and join members of the search rows. Each subtype is listed in XmlInclude
    ''' so that a member or parameter declared as this base is written with an xsi:type naming the
    ''' subtype and read back as that subtype. A subtype missing from the list makes the serializer
    ''' refuse it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemRevisionSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CurrencyRateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerMessageSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OtherNameCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NexusSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemBinNumberSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberBinSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LocationSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepartmentSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ClassificationSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntitySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryDetailSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBillSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddressSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingScheduleSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingRoutingSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunitySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OriginatingLeadSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskAssignmentSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocationSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecTemplateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchRowBasic))>  _
    Partial Public MustInherit Class SearchRowBasic
    End Class
    
    ''' <summary>
    ''' Base of the column values of the search rows. Each subtype is listed in XmlInclude so that a
    ''' member or parameter declared as this base is written with an xsi:type naming the subtype and
    ''' read back as that subtype. A subtype missing from the list makes the serializer refuse it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnBooleanField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnDateField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnDoubleField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnEnumSelectField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnLongField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnSelectField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnStringField))>  _
    Partial Public MustInherit Class SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchColumnBooleanField
        Inherits SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchColumnDateField
        Inherits SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchColumnDoubleField
        Inherits SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchColumnEnumSelectField
        Inherits SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchColumnLongField
        Inherits SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchColumnSelectField
        Inherits SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchColumnStringField
        Inherits SearchColumnField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public MustInherit Class SearchColumnCustomField
    End Class
    
    ''' <summary>
    ''' Base of the entries of a record customFieldList, each written as a customField element with
    ''' an xsi:type naming its kind. Only the select kind is declared, so a response holding a
    ''' custom field of another kind fails to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SelectCustomFieldRef))>  _
    Partial Public MustInherit Class CustomFieldRef
        
        ''' <summary>
        ''' Backs the internalId attribute of the customField element. Because it is declared on the
        ''' abstract base, every subtype carries it and writes it the same way. Nothing leaves the
        ''' attribute out of the XML, while an empty string writes it as internalId="".
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Backs scriptId, the second identifier attribute on the same element. The accessors below
        ''' do not require either identifier and do not check that the two agree. A caller can set
        ''' both, one or neither, and the element is still written.
        ''' </summary>
        Private scriptIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Returns the stored string unchanged. After a response is read, it holds the
                ' attribute text, or Nothing when that customField element had no internalId
                ' attribute. Because the class carries DebuggerStepThrough, the debugger steps
                ' over this accessor rather than into it.
                Return Me.internalIdField
            End Get
            Set
                ' Stores the caller's string as given, with no trimming or format check. The
                ' serializer reads the getter back when writing, so the stored text is exactly
                ' what appears in the attribute.
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                ' Works like internalId: after a read it is Nothing when the attribute was absent.
                ' Code that matches custom fields by scriptId has to handle Nothing before
                ' comparing strings, or a field identified only by internalId will throw or
                ' mismatch.
                Return Me.scriptIdField
            End Get
            Set
                ' Assigning a scriptId leaves internalId as it was. A CustomFieldRef object reused
                ' for another field keeps whatever internalId it held before, and both attributes
                ' go out together.
                Me.scriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SelectCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Holds the chosen entry, written as a child element named value after the base's two
        ''' attributes. For example, internalId 7 with an entry of internalId 3 gives a customField
        ''' element carrying internalId="7" and containing a value element with internalId="3". When
        ''' this is Nothing, the value element is left out, since the property declares no
        ''' IsNullable setting.
        ''' </summary>
        Private valueField As ListOrRecordRef
        
        '''<remarks/>
        Public Property value() As ListOrRecordRef
            Get
                ' Returns Nothing for a customField that arrived without a value child. Callers
                ' reading the selection should test for Nothing before touching value.internalId
                ' or value.name.
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, the bare name value means the setter's implicit parameter,
                ' which hides the property of the same name, so this line stores the incoming
                ' reference. Writing Me.value here would call this setter again and recurse
                ' without end. Only the reference is kept, so later changes made through the
                ' caller's ListOrRecordRef object show up when this field is serialized.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class ListOrRecordRef
        
        ''' <summary>
        ''' Backs name, the only member of this type written as a child element. internalId and
        ''' typeId are written as attributes. An entry with internalId 3, typeId 2 and name Red
        ''' therefore has the shape: a value element with internalId="3" and typeId="2", holding a
        ''' name element whose text is Red.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Backs the internalId attribute. Nothing omits the attribute; an empty string writes it
        ''' with no text.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Backs typeId, a second attribute beside internalId. The accessors here assign each field
        ''' on its own and never derive one from the other, so a caller who changes internalId must
        ''' set typeId separately if it also has to change.
        ''' </summary>
        Private typeIdField As String
        
        '''<remarks/>
        Public Property name() As String
            Get
                ' After a read, returns the text of the name child, or Nothing if the element was
                ' missing. Nothing in this type makes name, internalId or typeId required, so any
                ' mix of them may be absent.
                Return Me.nameField
            End Get
            Set
                ' Stores the string without change. When writing, the serializer escapes
                ' characters such as & and < in element text, so a name containing them is read
                ' back on the other side as the same string.
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Returns the attribute text, or Nothing when the response element carried no
                ' internalId attribute.
                Return Me.internalIdField
            End Get
            Set
                ' Stores the string as given. The setter does not check that it holds digits or
                ' any other format.
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property typeId() As String
            Get
                ' Returns the typeId attribute text, or Nothing when absent. A reference can
                ' arrive with internalId but no typeId, so code reading this must allow for
                ' Nothing.
                Return Me.typeIdField
            End Get
            Set
                ' Assigning typeId leaves internalId and name as they were.
                Me.typeIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchDateCustomField
        Inherits SearchCustomField
    End Class
    
    ''' <summary>
    ''' Sent as the passport SOAP header on most calls and as the body parameter of login. The root
    ''' element is in the messages namespace, the type and its members in the core namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("passport", [Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Partial Public Class Passport
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Backs email, the first of four child elements. The serializer writes them in the order
        ''' the properties are declared: email, password, account, role. Moving a property in this
        ''' class moves its element in the header and in the login body.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' Backs password. Its text goes into the password element exactly as set, with no encoding
        ''' or transformation applied by this class.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Backs account, written as the third child element. When Nothing, the element is left out
        ''' instead of being sent empty.
        ''' </summary>
        Private accountField As String
        
        ''' <summary>
        ''' Backs role, a RecordRef written as the last child element. When Nothing, no role element
        ''' is written at all.
        ''' </summary>
        Private roleField As RecordRef
        
        '''<remarks/>
        Public Property email() As String
            Get
                ' Returns the stored email string. After deserialization it is Nothing if the
                ' incoming passport element had no email child.
                Return Me.emailField
            End Get
            Set
                ' Stores the caller's string with no check on its form; an empty string is written
                ' as an empty email element rather than being omitted.
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property password() As String
            Get
                ' Returns the stored password string as set or as read.
                Return Me.passwordField
            End Get
            Set
                ' Stores the value as given; the other three members are unaffected, so a Passport
                ' reused for another login keeps its previous email, account and role unless they
                ' are also reassigned.
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property account() As String
            Get
                ' Returns the stored account string, or Nothing when it was never set or was
                ' missing on read.
                Return Me.accountField
            End Get
            Set
                ' Stores the account string unchanged; no trimming or case change is applied
                ' before it is serialized.
                Me.accountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows SoapHeader.Role, which differs only in case; the serializer ignores that one.
        ''' </summary>
        Public Shadows Property role() As RecordRef
            Get
                ' Because the property uses Shadows rather than Overrides, which member is reached
                ' depends on the reference's declared type. Code holding this object as a
                ' SoapHeader and reading Role gets the base String property, not this field. Only
                ' a reference typed as Passport reaches roleField.
                Return Me.roleField
            End Get
            Set
                ' Stores the RecordRef reference itself, so edits made later through the caller's
                ' RecordRef object appear when the header is serialized.
                Me.roleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SsoPassport
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SsoCredentials
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class ChangePassword
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class ChangeEmail
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class InitializeRef
        Inherits BaseRef
        
        ''' <summary>
        ''' Backs the internalId attribute declared on this type. Nothing omits the attribute when
        ''' writing.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Backs the type attribute. Being an enum, a value type, it cannot be Nothing and starts
        ''' at the enum's zero value. That is why absence is tracked separately in
        ''' typeFieldSpecified instead of by Nothing.
        ''' </summary>
        Private typeField As InitializeRefType
        
        ''' <summary>
        ''' Starts False. The serializer pairs a property named typeSpecified with the type
        ''' property: while it is False, the type attribute is not written, whatever typeField
        ''' holds. On reading, the serializer sets it True only when the attribute is present.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Returns the stored string, or Nothing when the attribute was absent on read.
                Return Me.internalIdField
            End Get
            Set
                ' Stores the string without checks. Setting internalId does not touch type or
                ' typeSpecified.
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [type]() As InitializeRefType
            Get
                ' After reading an element with no type attribute, this returns the enum's zero
                ' value while typeSpecified stays False. Test typeSpecified before trusting this
                ' value, or a missing attribute looks like the zero member.
                Return Me.typeField
            End Get
            Set
                ' Only typeField changes here; typeSpecified is not set. For example, assigning a
                ' type and leaving typeSpecified False writes an element carrying internalId only,
                ' with the type silently dropped. The caller must also set typeSpecified to True.
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property typeSpecified() As Boolean
            Get
                ' Returns whether the type attribute takes part in serialization. After a read it
                ' is True only if the response carried the attribute. XmlIgnore keeps this flag
                ' itself out of the XML.
                Return Me.typeFieldSpecified
            End Get
            Set
                ' Setting True without ever assigning type writes the enum's zero-value member as
                ' the type attribute. Setting False drops the attribute even if a type was
                ' assigned.
                Me.typeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class InitializeAuxRef
        Inherits BaseRef
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class DeletionReason
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class Duration
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class DataCenterUrls
        
        ''' <summary>
        ''' Backs webservicesDomain, the single member of this type. After a read it holds the
        ''' element's text, or Nothing when the response had no such child.
        ''' </summary>
        Private webservicesDomainField As String
        
        '''<remarks/>
        Public Property webservicesDomain() As String
            Get
                ' Returns the text as received. The class does not parse it or check it as a host
                ' name or URL, so callers building an endpoint from it do their own checking.
                Return Me.webservicesDomainField
            End Get
            Set
                ' Stores the string unchanged; an empty string is written as an empty element, and
                ' Nothing leaves the element out.
                Me.webservicesDomainField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GetDataCenterUrlsResult
        
        ''' <summary>
        ''' Holds the nested DataCenterUrls object, so the domain is reached in two steps: result,
        ''' then dataCenterUrls, then webservicesDomain. Either step can be Nothing after a read.
        ''' </summary>
        Private dataCenterUrlsField As DataCenterUrls
        
        '''<remarks/>
        Public Property dataCenterUrls() As DataCenterUrls
            Get
                ' Returns Nothing when the response lacked a dataCenterUrls element. A caller
                ' writing result.dataCenterUrls.webservicesDomain must test this first, or it gets
                ' a NullReferenceException.
                Return Me.dataCenterUrlsField
            End Get
            Set
                ' Stores the reference itself, so the result and the caller share one
                ' DataCenterUrls object; changing its webservicesDomain afterwards shows through
                ' this result as well.
                Me.dataCenterUrlsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class ItemAvailabilityFilter
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GetItemAvailabilityResult
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class CurrencyRateFilter
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GetCurrencyRateResult
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class BudgetExchangeRateFilter
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GetBudgetExchangeRateResult
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class ConsolidatedExchangeRateFilter
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GetConsolidatedExchangeRateResult
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class PostingTransactionSummaryField
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class PostingTransactionSummaryFilter
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GetPostingTransactionSummaryResult
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GetCustomizationIdResult
    End Class
    
End Namespace
