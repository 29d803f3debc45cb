Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MelvatoOnlineWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds a SendOrPostCallback. That is the one-argument delegate type that
        ''' SynchronizationContext.Post and Send run, and the type that
        ''' SoapHttpClientProtocol.InvokeAsync accepts for completion. As an instance field that no
        ''' initializer sets, it is Nothing on a new Service, and invoking it while Nothing throws
        ''' NullReferenceException.
        ''' </summary>
        Private GetPayEmployeeDetailsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Payroll submission completes apart from the employee details list fetched beforehand.
        ''' Loading the details and submitting are two independent completions.
        ''' </summary>
        Private PayEmployeeSubmitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each callback field is matched to its public event by name alone: the field ends in
        ''' OperationCompleted and the event, here RepCheckCompleted, ends in Completed. Nothing in
        ''' the type system ties the two together, so renaming one means renaming the other by hand.
        ''' </summary>
        Private RepCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Private limits this field to code inside Service. Form code cannot read, replace or
        ''' invoke it, and can learn of RepPurchaseOrder completions only by attaching to
        ''' RepPurchaseOrderCompleted.
        ''' </summary>
        Private RepPurchaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Service carries DebuggerStepThrough, so stepping in the debugger passes over its members
        ''' instead of entering them. A breakpoint placed inside the class is still honoured, which
        ''' is the way to stop in code around fields such as this one.
        ''' </summary>
        Private RepBillingReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field is not ReadOnly, so code inside Service may assign a new delegate at any time.
        ''' Whatever delegate the field holds at the moment it is read is the one that runs, and a
        ''' later assignment does not change a value already read.
        ''' </summary>
        Private RepOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A SendOrPostCallback takes a single Object and returns nothing. The RepInvoice
        ''' completion can therefore learn about its call only through that one state argument, and
        ''' any result or call identity has to travel inside it.
        ''' </summary>
        Private RepInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DesignerCategory("code") on Service makes the designer open the class as code rather
        ''' than as a component design surface, so this field and its neighbours are edited as text.
        ''' </summary>
        Private RepIncomeStatementOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' An operation and its L-prefixed counterpart, here RepIncomeStatement and
        ''' LRepIncomeStatement, each have their own callback field and their own event. A handler
        ''' on one never sees completions of the other, so code that calls both must subscribe to
        ''' both.
        ''' </summary>
        Private LRepIncomeStatementOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepChartOfAccounts and LRepChartOfAccounts are two separate delegate fields. Assigning
        ''' one leaves the other as it was, so each pair member has to be set up on its own.
        ''' </summary>
        Private RepChartOfAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepChartOfAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepGeneralLedger, LRepGeneralLedger and RepGeneralLedgerDate are three distinct
        ''' operation names with three callbacks. The dated report is a separate operation, not an
        ''' option of this one, so its results arrive only through RepGeneralLedgerDateCompleted.
        ''' </summary>
        Private RepGeneralLedgerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepGeneralLedgerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Of the three general ledger callbacks, only this dated one is declared without an
        ''' L-prefixed partner.
        ''' </summary>
        Private RepGeneralLedgerDateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The check register report has a Rep and an LRep callback, and both are separate from
        ''' RepCheck and from the GetChecksList callbacks further down. A check register screen
        ''' therefore listens to neither of those.
        ''' </summary>
        Private RepCheckRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepCheckRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This aging pair is distinct from RepApAgingDetail and LRepApAgingDetail further down. A
        ''' handler written for one aging report never receives results of the other.
        ''' </summary>
        Private RepAgingDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepAgingDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The receivable register pair is distinct from the RepApRegister pair declared later,
        ''' even though the two names differ only by the Ap infix.
        ''' </summary>
        Private RepArRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepArRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Sales by item comes as a single summary callback plus a Rep/LRep pair for the detail
        ''' report. A screen that switches between summary and detail may therefore be waiting on up
        ''' to three different completions.
        ''' </summary>
        Private RepSaleByItemSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The detail callback is independent of RepSaleByItemSummaryOperationCompleted. Starting
        ''' both reports together produces two completions with no order fixed by these
        ''' declarations.
        ''' </summary>
        Private RepSaleByItemDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepSaleByItemDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Sales by customer repeats the by-item layout: one summary callback, then Rep and LRep
        ''' detail callbacks. Summary handlers never see detail results.
        ''' </summary>
        Private RepSaleByCustomerSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepSaleByCustomerDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepSaleByCustomerDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Profitability by customer and profitability by item each have a Rep and an LRep detail
        ''' callback, and neither has a summary form declared here.
        ''' </summary>
        Private RepProfitabilityByCustomerDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepProfitabilityByCustomerDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Although the name differs from the customer variant only in its last words, this field
        ''' belongs to a different operation. Copying a customer handler to the item report means
        ''' switching to the item event as well.
        ''' </summary>
        Private RepProfitabilityByItemDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepProfitabilityByItemDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The open invoices report has its own pair of callbacks. These are separate from
        ''' GetInvoicesList and from both FindTransaction invoice searches, so open-invoice results
        ''' reach only RepOpenInvoicesCompleted or LRepOpenInvoicesCompleted.
        ''' </summary>
        Private RepOpenInvoicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepOpenInvoicesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepCustomerList is a report operation with its own callback. It is distinct from
        ''' GetCustomersListOperationCompleted, which serves the customer record list, so refreshing
        ''' one never raises the other's event.
        ''' </summary>
        Private RepCustomerListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepCustomerListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepProjectList and RepItemList are each declared only in the unprefixed form. They stay
        ''' separate from GetProjectsList and GetItemsList.
        ''' </summary>
        Private RepProjectListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The item list report completes here, apart from GetItemsList and GetItemsByCategoryId.
        ''' Those three item listings raise three unrelated events.
        ''' </summary>
        Private RepItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The payable aging pair mirrors RepAgingDetail and LRepAgingDetail. The Ap infix is the
        ''' only difference, so check it when wiring handlers.
        ''' </summary>
        Private RepApAgingDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepApAgingDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepApRegister and LRepApRegister complete on their own fields, not on the receivable
        ''' register's fields declared earlier.
        ''' </summary>
        Private RepApRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepApRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Purchases by item follow the sales layout: a single summary callback and a Rep/LRep pair
        ''' for the detail report.
        ''' </summary>
        Private RepPurchaseSummaryByItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepPurchaseDetailByItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepPurchaseDetailByItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Purchases by vendor have one summary callback. Its detail pair follows in the reversed
        ''' order described below.
        ''' </summary>
        Private RepPurchaseSummaryByVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Here the L-prefixed field comes before its unprefixed partner, the reverse of the other
        ''' pairs. Field order has no effect, so pair fields with their operations by name, not by
        ''' position.
        ''' </summary>
        Private LRepPurchaseDetailByVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepPurchaseDetailByVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepVendorList and LRepVendorList are report callbacks. They are separate from
        ''' GetVendorsListOperationCompleted, which serves the vendor record list.
        ''' </summary>
        Private RepVendorListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepVendorListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The open purchase order report pair is unrelated to GetPurchaseOrdersList and the
        ''' FindTransaction purchase order searches. Each of those completes on its own field.
        ''' </summary>
        Private RepOpenPoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepOpenPoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Three tax reports appear together: RepTaxAuth, RepTaxGroups and RepSalesTax. Only sales
        ''' tax also has an L-prefixed callback.
        ''' </summary>
        Private RepTaxAuthOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepTaxGroups is a report and differs from GetTaxGroupsList, the tax group record list
        ''' further down. The two complete on different fields.
        ''' </summary>
        Private RepTaxGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The sales tax report is the one tax report with a Rep/LRep pair, so a sales tax screen
        ''' that uses both forms subscribes twice.
        ''' </summary>
        Private RepSalesTaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepSalesTaxOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The employee list report pair stands apart from GetEmployeesList and from the payroll
        ''' callbacks at the top of the class. Each completes on its own field.
        ''' </summary>
        Private RepEmployeeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepEmployeeListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RepCommission has a single callback with no L-prefixed partner among these declarations.
        ''' </summary>
        Private RepCommissionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Time detail has a Rep/LRep pair, while RepTimeSummary below has one callback. Summary
        ''' and detail screens therefore listen to different events.
        ''' </summary>
        Private RepTimeDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LRepTimeDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepTimeSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ValidateConnection and ValidateUser complete on separate callbacks. Nothing declared
        ''' here makes the user check wait for the connection check, so code that needs that order
        ''' has to start the second call from the first one's completion.
        ''' </summary>
        Private ValidateConnectionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The user check is reported only through ValidateUserCompleted. A handler on
        ''' ValidateConnectionCompleted learns nothing about whether the user was accepted.
        ''' </summary>
        Private ValidateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TestRelatedData has its own callback. Its result never reaches the handlers of the
        ''' Remove operations that share its area of use.
        ''' </summary>
        Private TestRelatedDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCategoriesByFamilyId and GetItemsByCategoryId are lookups keyed by a parent id, each
        ''' with its own callback. A picker that chains family to category to item has to start each
        ''' level from the previous level's handler to use that level's result.
        ''' </summary>
        Private GetCategoriesByFamilyIdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Items by category complete here, apart from GetItemsList. A category-filtered list and
        ''' the full list never share a completion.
        ''' </summary>
        Private GetItemsByCategoryIdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Orders filtered by customer complete on this field, not on
        ''' GetOrdersListOperationCompleted, even when both calls ask about the same customer.
        ''' </summary>
        Private GetOrdersByCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reading company setup and writing it use two fields, this one and
        ''' SetSetupCompanyOperationCompleted. A form that saves and then reloads sees two separate
        ''' completions.
        ''' </summary>
        Private GetSetupCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCompanyFreight has its own callback, independent of the company setup read above.
        ''' </summary>
        Private GetCompanyFreightOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When two GetNewDocumentNumber requests overlap, each completes through this same field.
        ''' The only place to tell them apart is the single Object state the callback receives.
        ''' </summary>
        Private GetNewDocumentNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SetSetupCompany completes apart from GetSetupCompany. To show saved values, the reload
        ''' has to be started once this completion arrives.
        ''' </summary>
        Private SetSetupCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each filtered account list (expense, asset, COGS, income, bank, bank and credit card,
        ''' not bank) has its own callback, apart from the unfiltered GetAccountsList. Code that
        ''' refreshes after any of them must listen to the one it actually called.
        ''' </summary>
        Private GetAccountsList_ExpenseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The asset account list is one of the seven filtered account lists. Its completion
        ''' reaches only GetAccountsList_AssetCompleted.
        ''' </summary>
        Private GetAccountsList_AssetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountsList_COGSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountsList_IncomeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountsList_BankOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountsList_BankAndCreditCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountsList_NotBankOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The unfiltered account list completes here. A handler on this field's event receives
        ''' none of the filtered lists declared just above.
        ''' </summary>
        Private GetAccountsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Account register lists complete on this field, separate from the account lists
        ''' themselves.
        ''' </summary>
        Private GetAccountRegisterListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Fetching one account completes here. It is distinct from every account list field, so
        ''' single-record and list handlers never mix.
        ''' </summary>
        Private GetAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Account types are listed through their own callback, apart from accounts. A form that
        ''' needs both waits for two completions.
        ''' </summary>
        Private GetAccountTypesListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The NameIsPresent pattern appears for most maintained records below. The name check, the
        ''' create (New) and the update (Set) have three separate callbacks, so a duplicate-name
        ''' check does not by itself hold back a save that is already started.
        ''' </summary>
        Private AccountNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AccountIsDefault has its own callback, separate from AccountNameIsPresent. The two
        ''' checks complete independently even when they are started together.
        ''' </summary>
        Private AccountIsDefaultOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Creating an account (New) and updating one (Set) complete on different fields. A shared
        ''' editor has to handle both events to know when either kind of save has finished.
        ''' </summary>
        Private NewAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SetAccount completes on this field only. NewAccountCompleted handlers do not run after
        ''' an update.
        ''' </summary>
        Private SetAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Removal has its own callback, so a list refresh after deletion belongs on
        ''' RemoveAccountCompleted.
        ''' </summary>
        Private RemoveAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Users use a six-callback layout: list, single record, name check, create, update and
        ''' remove. Most record types below repeat the same six.
        ''' </summary>
        Private GetUsersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The user name check completes apart from NewUser and SetUser. Its answer can arrive
        ''' after a save has been started, unless the caller starts the save from this completion.
        ''' </summary>
        Private UserNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Customer types follow the six-callback layout. They stay apart from GetCustomersList,
        ''' which lists the customers themselves.
        ''' </summary>
        Private GetCustomerTypesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerTypeNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewCustomerTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveCustomerTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Customers have seven callbacks: the usual six plus GetCustomerShipToList.
        ''' </summary>
        Private GetCustomersListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Ship-to lists for a customer complete here, independently of GetCustomer. A customer
        ''' form that loads both receives two completions in either order.
        ''' </summary>
        Private GetCustomerShipToListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Employee records use the six-callback layout. These fields are separate from the
        ''' employee list report and from the payroll fields at the top of the class.
        ''' </summary>
        Private GetEmployeesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmployeeNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewEmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetEmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveEmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Terms follow the six-callback layout: list, single term, name check, create, update and
        ''' remove.
        ''' </summary>
        Private GetTermsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTermOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TermNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTermOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTermOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveTermOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Vendor types mirror customer types and stay separate from GetVendorsList.
        ''' </summary>
        Private GetVendorTypesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVendorTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VendorTypeNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewVendorTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetVendorTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveVendorTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Vendors follow the six-callback layout. They stay separate from the vendor list report
        ''' pair and from GetPayMultipleVendorDetailsList.
        ''' </summary>
        Private GetVendorsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VendorNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveVendorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The item record list completes here. It is separate from GetItemsByCategoryId and
        ''' RepItemList.
        ''' </summary>
        Private GetItemsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ItemNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Families follow the six-callback layout. Listing categories of a family goes through
        ''' GetCategoriesByFamilyId, not through any field in this group.
        ''' </summary>
        Private GetFamiliesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFamilyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FamilyNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewFamilyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetFamilyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveFamilyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Categories follow the six-callback layout. GetCategoriesList returns the unfiltered list
        ''' and completes apart from the family-filtered lookup.
        ''' </summary>
        Private GetCategoriesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CategoryNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Non-stock records follow the six-callback layout under the NonStock name.
        ''' </summary>
        Private GetNonStocksListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetNonStockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NonStockNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewNonStockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetNonStockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveNonStockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Services follow the six-callback layout, but the single-record fetch is named
        ''' GetServiceItem rather than following the GetX pattern.
        ''' </summary>
        Private GetServicesListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because of that name, the event to handle for one service record is
        ''' GetServiceItemCompleted.
        ''' </summary>
        Private GetServiceItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tax records use the six-callback layout, separate from the tax reports declared earlier.
        ''' </summary>
        Private GetTaxesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TaxNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveTaxOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tax groups follow the six-callback layout. RepTaxGroups, the report, completes on a
        ''' different field.
        ''' </summary>
        Private GetTaxGroupsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTaxGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TaxGroupNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTaxGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTaxGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveTaxGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Projects follow the six-callback layout and stay apart from RepProjectList.
        ''' </summary>
        Private GetProjectsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProjectNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Classes, the record type named Class, follow the six-callback layout. The name is a
        ''' record type of the service, not the VB keyword.
        ''' </summary>
        Private GetClassesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetClassOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClassNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewClassOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetClassOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveClassOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Customer messages follow the six-callback layout.
        ''' </summary>
        Private GetCustomerMessagesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerMessageNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewCustomerMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveCustomerMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Payment methods follow the six-callback layout. They are unrelated to the payment
        ''' transaction callbacks further down.
        ''' </summary>
        Private GetPaymentMethodsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PaymentMethodNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemovePaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shipping methods follow the six-callback layout. They are separate from the ship order
        ''' workflow fields.
        ''' </summary>
        Private GetShippingMethodsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippingMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ShippingMethodNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewShippingMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetShippingMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveShippingMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Memorized transactions follow the six-callback layout.
        ''' </summary>
        Private GetMemorizedTransactionsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMemorizedTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MemorizedTransactionNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewMemorizedTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetMemorizedTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveMemorizedTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Time tracks follow the six-callback layout. The FindTransactionGeneral time track search
        ''' completes on its own field, not here.
        ''' </summary>
        Private GetTimeTracksListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTimeTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TimeTrackNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTimeTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTimeTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveTimeTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bank accounts are listed through this field, apart from GetAccountsList_Bank and
        ''' GetAccountsList_BankAndCreditCard.
        ''' </summary>
        Private GetBankAccountsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Receivable and payable account lists each have their own callback. These are separate
        ''' from one another and from the filtered account lists.
        ''' </summary>
        Private GetAccountsReceivableListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountsPayableListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Journal entries have seven callbacks: the six-callback layout plus PostJournalEntry.
        ''' </summary>
        Private GetJournalEntriesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJournalEntryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private JournalEntryNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewJournalEntryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetJournalEntryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveJournalEntryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Posting a journal entry completes through its own callback, not through the one used by
        ''' SetJournalEntry. A save followed by a post produces two separate completions. The Post
        ''' operations for transfers, adjustments, invoices, credits and vouchers follow the same
        ''' rule.
        ''' </summary>
        Private PostJournalEntryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Transfers use seven callbacks, with PostTransfer completing apart from SetTransfer.
        ''' </summary>
        Private GetTransfersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransferOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TransferNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTransferOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTransferOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveTransferOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostTransferOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Adjustments use seven callbacks, with PostAdjustment completing apart from
        ''' SetAdjustment.
        ''' </summary>
        Private GetAdjustmentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAdjustmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AdjustmentNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewAdjustmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAdjustmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveAdjustmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostAdjustmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Opening balances are read here and written through SetOpBalancesOperationCompleted. The
        ''' read and the write complete independently.
        ''' </summary>
        Private GetOpBalancesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A write of opening balances completes only on this field. Code that reloads the balances
        ''' afterwards has to start that read once this completion arrives.
        ''' </summary>
        Private SetOpBalancesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The bank reconciliation credit and debit lists complete on separate callbacks. A screen
        ''' showing both receives two completions, in whatever order the calls finish.
        ''' </summary>
        Private GetBankRecCreditsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The debit side of the reconciliation has its own callback, so credit handlers never
        ''' receive debit rows.
        ''' </summary>
        Private GetBankRecDebitsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateBankRec completes separately from both reads. Reads started before it finishes are
        ''' not ordered after it by anything declared here.
        ''' </summary>
        Private UpdateBankRecOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The FindTransactionGeneral operations use callbacks distinct from the plain list
        ''' operations of the same name, for example FindTransactionGeneralGetInvoicesList versus
        ''' GetInvoicesList. Their completions never reach the plain list's handlers.
        ''' </summary>
        Private FindTransactionGeneralGetTransfersListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Adjustment searches complete here, separate from GetAdjustmentsListOperationCompleted.
        ''' </summary>
        Private FindTransactionGeneralGetAdjustmentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionGeneralGetJournalEntriesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionGeneralGetTimeTracksListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The general invoice search is one of three invoice-list callbacks. The other two are the
        ''' Billing search and GetInvoicesList.
        ''' </summary>
        Private FindTransactionGeneralGetInvoicesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionGeneralGetPaymentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionGeneralGetCreditsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Check searches complete here. They are separate from GetChecksList and
        ''' GetPrintChecksList.
        ''' </summary>
        Private FindTransactionGeneralGetChecksListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionGeneralGetPurchaseOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionGeneralGetVouchersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionGeneralGetBillPaymentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Billing variants of the invoice and purchase order searches are separate again from
        ''' the General variants above. Each of the three invoice-list operations completes on its
        ''' own field.
        ''' </summary>
        Private FindTransactionBillingGetInvoicesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindTransactionBillingGetPurchaseOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Orders follow the six-callback layout. GetOrdersByCustomer completes on a different
        ''' field.
        ''' </summary>
        Private GetOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OrderNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Invoices use seven callbacks, the six-callback layout plus PostInvoice.
        ''' </summary>
        Private GetInvoicesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InvoiceNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Credits use seven callbacks, with PostCredit completing apart from SetCredit.
        ''' </summary>
        Private GetCreditsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreditNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Payments use the six-callback layout with no Post callback among these fields.
        ''' </summary>
        Private GetPaymentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PaymentNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemovePaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The invoices offered for a customer payment are listed through this field, separate from
        ''' GetInvoicesList.
        ''' </summary>
        Private GetCustomerPaymentInvoicesListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Five order-state lists follow: billed not shipped, shipped not invoiced, invoice
        ''' shipped, billing report and backorders. Each has its own callback, so a screen showing
        ''' several of them waits on several completions.
        ''' </summary>
        Private GetBilledNotShippedOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippedNotInvoicedOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInvoiceShippedOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBillingReportOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backorders complete here, apart from the other order-state lists and from GetOrdersList.
        ''' </summary>
        Private GetBackordersListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The pick, ship and bill stages each have a list callback and a save callback, six fields
        ''' in all. Each stage's save completes apart from its list.
        ''' </summary>
        Private GetPickOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Saving a pick order completes here. A pick list reload after saving belongs in the
        ''' SavePickOrderCompleted handler.
        ''' </summary>
        Private SavePickOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShipOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveShipOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBillOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveBillOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Purchase orders use seven callbacks: the six-callback layout plus UpdatePurchaseOrder.
        ''' </summary>
        Private GetPurchaseOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPurchaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurchaseOrderNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewPurchaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPurchaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdatePurchaseOrder has its own callback beside SetPurchaseOrder, so the two never share
        ''' a completion path.
        ''' </summary>
        Private UpdatePurchaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Removing a purchase order completes on this field, apart from both SetPurchaseOrder and
        ''' UpdatePurchaseOrder.
        ''' </summary>
        Private RemovePurchaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Vouchers use seven callbacks, with PostVoucher completing apart from SetVoucher.
        ''' </summary>
        Private GetVouchersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VoucherNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The check list and the print check list have separate callbacks. A print screen listens
        ''' to GetPrintChecksListCompleted, not to GetChecksListCompleted.
        ''' </summary>
        Private GetChecksListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The print check list completes only on this field, independently of the general check
        ''' list.
        ''' </summary>
        Private GetPrintChecksListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Fetching one check completes here. GetCheckByID below is a different operation with a
        ''' different field.
        ''' </summary>
        Private GetCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCheckByID completes through a different callback than GetCheck, so results of the two
        ''' lookups arrive on different events.
        ''' </summary>
        Private GetCheckByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The check name check completes apart from NewCheck.
        ''' </summary>
        Private CheckNameIsPresentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' VoidCheck and RemoveCheck each have their own callback, so voiding and removing are
        ''' reported separately.
        ''' </summary>
        Private VoidCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bill payments have a list callback and a details-list callback, both separate from the
        ''' submission callbacks below.
        ''' </summary>
        Private GetBillPaymentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBillPaymentDetailsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bill payment submission and multi-vendor payment submission each complete on their own
        ''' field. The details-list calls that come before them complete on separate fields as well.
        ''' </summary>
        Private BillPaymentSubmitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Multi-vendor payment details complete here, before and apart from
        ''' PayMultipleVendorSubmit.
        ''' </summary>
        Private GetPayMultipleVendorDetailsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PayMultipleVendorSubmit is the last callback field. Its event,
        ''' PayMultipleVendorSubmitCompleted, is the last event declared.
        ''' </summary>
        Private PayMultipleVendorSubmitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every Boolean field in Visual Basic, this starts as False and stays False until
        ''' some code assigns it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Each completion is exposed as a Public Event typed by its own handler delegate.
        ''' RaiseEvent on an event with no subscribers does nothing, so an operation whose event
        ''' nobody handles finishes silently and its result is dropped. Handlers run in the order
        ''' they were added. A handler added twice runs twice. An exception thrown by one handler
        ''' skips the handlers after it and propagates to whatever code raised the event.
        ''' </summary>
        Public Event GetPayEmployeeDetailsListCompleted As GetPayEmployeeDetailsListCompletedEventHandler
        
        ''' <summary>
        ''' A Handles clause can only bind these events through a variable declared WithEvents of
        ''' this class's type; a plain variable needs AddHandler instead.
        ''' </summary>
        Public Event PayEmployeeSubmitCompleted As PayEmployeeSubmitCompletedEventHandler
        
        ''' <summary>
        ''' The proxy keeps a strong reference to every object whose method is attached to one of
        ''' these events. A form that subscribes and closes stays reachable for as long as the proxy
        ''' lives, unless it detaches with RemoveHandler. Handlers run on the thread that raises the
        ''' event, so any handler that touches a form's controls must be running on that form's
        ''' thread.
        ''' </summary>
        Public Event RepCheckCompleted As RepCheckCompletedEventHandler
        
        ''' <summary>
        ''' RepPurchaseOrderCompleted is unrelated to GetPurchaseOrderCompleted and to the
        ''' FindTransaction purchase order events. The report and the record fetch never share
        ''' handlers.
        ''' </summary>
        Public Event RepPurchaseOrderCompleted As RepPurchaseOrderCompletedEventHandler
        
        Public Event RepBillingReportCompleted As RepBillingReportCompletedEventHandler
        
        Public Event RepOrderCompleted As RepOrderCompletedEventHandler
        
        Public Event RepInvoiceCompleted As RepInvoiceCompletedEventHandler
        
        ''' <summary>
        ''' VB keeps each Public Event's handler list in a hidden field named after the event plus
        ''' Event, here RepIncomeStatementCompletedEvent. That name, like add_ and remove_ with the
        ''' event name, is reserved inside Service.
        ''' </summary>
        Public Event RepIncomeStatementCompleted As RepIncomeStatementCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from RepIncomeStatementCompleted. Subscribing to either one does
        ''' not deliver the other's results, and the same holds for every Rep/LRep pair below.
        ''' </summary>
        Public Event LRepIncomeStatementCompleted As LRepIncomeStatementCompletedEventHandler
        
        ''' <summary>
        ''' AddHandler with AddressOf checks the method against
        ''' RepChartOfAccountsCompletedEventHandler. The parameters a handler must take come from
        ''' that delegate type, not from this event's name.
        ''' </summary>
        Public Event RepChartOfAccountsCompleted As RepChartOfAccountsCompletedEventHandler
        
        Public Event LRepChartOfAccountsCompleted As LRepChartOfAccountsCompletedEventHandler
        
        Public Event RepGeneralLedgerCompleted As RepGeneralLedgerCompletedEventHandler
        
        Public Event LRepGeneralLedgerCompleted As LRepGeneralLedgerCompletedEventHandler
        
        ''' <summary>
        ''' RepGeneralLedgerDateCompleted is raised only for the dated ledger report. Handlers on
        ''' RepGeneralLedgerCompleted or LRepGeneralLedgerCompleted do not run for it.
        ''' </summary>
        Public Event RepGeneralLedgerDateCompleted As RepGeneralLedgerDateCompletedEventHandler
        
        Public Event RepCheckRegisterCompleted As RepCheckRegisterCompletedEventHandler
        
        Public Event LRepCheckRegisterCompleted As LRepCheckRegisterCompletedEventHandler
        
        Public Event RepAgingDetailCompleted As RepAgingDetailCompletedEventHandler
        
        Public Event LRepAgingDetailCompleted As LRepAgingDetailCompletedEventHandler
        
        Public Event RepArRegisterCompleted As RepArRegisterCompletedEventHandler
        
        Public Event LRepArRegisterCompleted As LRepArRegisterCompletedEventHandler
        
        ''' <summary>
        ''' The sales-by-item summary event is separate from both detail events that follow.
        ''' </summary>
        Public Event RepSaleByItemSummaryCompleted As RepSaleByItemSummaryCompletedEventHandler
        
        Public Event RepSaleByItemDetailCompleted As RepSaleByItemDetailCompletedEventHandler
        
        Public Event LRepSaleByItemDetailCompleted As LRepSaleByItemDetailCompletedEventHandler
        
        Public Event RepSaleByCustomerSummaryCompleted As RepSaleByCustomerSummaryCompletedEventHandler
        
        Public Event RepSaleByCustomerDetailCompleted As RepSaleByCustomerDetailCompletedEventHandler
        
        Public Event LRepSaleByCustomerDetailCompleted As LRepSaleByCustomerDetailCompletedEventHandler
        
        Public Event RepProfitabilityByCustomerDetailCompleted As RepProfitabilityByCustomerDetailCompletedEventHandler
        
        Public Event LRepProfitabilityByCustomerDetailCompleted As LRepProfitabilityByCustomerDetailCompletedEventHandler
        
        Public Event RepProfitabilityByItemDetailCompleted As RepProfitabilityByItemDetailCompletedEventHandler
        
        Public Event LRepProfitabilityByItemDetailCompleted As LRepProfitabilityByItemDetailCompletedEventHandler
        
        Public Event RepOpenInvoicesCompleted As RepOpenInvoicesCompletedEventHandler
        
        Public Event LRepOpenInvoicesCompleted As LRepOpenInvoicesCompletedEventHandler
        
        Public Event RepCustomerListCompleted As RepCustomerListCompletedEventHandler
        
        Public Event LRepCustomerListCompleted As LRepCustomerListCompletedEventHandler
        
        ''' <summary>
        ''' RepProjectListCompleted belongs to the report. GetProjectsListCompleted, further down,
        ''' belongs to the project record list.
        ''' </summary>
        Public Event RepProjectListCompleted As RepProjectListCompletedEventHandler
        
        Public Event RepItemListCompleted As RepItemListCompletedEventHandler
        
        Public Event RepApAgingDetailCompleted As RepApAgingDetailCompletedEventHandler
        
        Public Event LRepApAgingDetailCompleted As LRepApAgingDetailCompletedEventHandler
        
        Public Event RepApRegisterCompleted As RepApRegisterCompletedEventHandler
        
        Public Event LRepApRegisterCompleted As LRepApRegisterCompletedEventHandler
        
        Public Event RepPurchaseSummaryByItemCompleted As RepPurchaseSummaryByItemCompletedEventHandler
        
        Public Event RepPurchaseDetailByItemCompleted As RepPurchaseDetailByItemCompletedEventHandler
        
        Public Event LRepPurchaseDetailByItemCompleted As LRepPurchaseDetailByItemCompletedEventHandler
        
        Public Event RepPurchaseSummaryByVendorCompleted As RepPurchaseSummaryByVendorCompletedEventHandler
        
        ''' <summary>
        ''' As with the fields, the L-prefixed event here is declared before its unprefixed partner.
        ''' Declaration order does not affect which event an operation raises.
        ''' </summary>
        Public Event LRepPurchaseDetailByVendorCompleted As LRepPurchaseDetailByVendorCompletedEventHandler
        
        Public Event RepPurchaseDetailByVendorCompleted As RepPurchaseDetailByVendorCompletedEventHandler
        
        ''' <summary>
        ''' RepVendorListCompleted and LRepVendorListCompleted are report events. Vendor maintenance
        ''' screens use GetVendorsListCompleted instead.
        ''' </summary>
        Public Event RepVendorListCompleted As RepVendorListCompletedEventHandler
        
        Public Event LRepVendorListCompleted As LRepVendorListCompletedEventHandler
        
        Public Event RepOpenPoCompleted As RepOpenPoCompletedEventHandler
        
        Public Event LRepOpenPoCompleted As LRepOpenPoCompletedEventHandler
        
        ''' <summary>
        ''' Each tax report raises its own event: RepTaxAuthCompleted, RepTaxGroupsCompleted,
        ''' RepSalesTaxCompleted and LRepSalesTaxCompleted.
        ''' </summary>
        Public Event RepTaxAuthCompleted As RepTaxAuthCompletedEventHandler
        
        Public Event RepTaxGroupsCompleted As RepTaxGroupsCompletedEventHandler
        
        Public Event RepSalesTaxCompleted As RepSalesTaxCompletedEventHandler
        
        Public Event LRepSalesTaxCompleted As LRepSalesTaxCompletedEventHandler
        
        Public Event RepEmployeeListCompleted As RepEmployeeListCompletedEventHandler
        
        Public Event LRepEmployeeListCompleted As LRepEmployeeListCompletedEventHandler
        
        Public Event RepCommissionCompleted As RepCommissionCompletedEventHandler
        
        Public Event RepTimeDetailCompleted As RepTimeDetailCompletedEventHandler
        
        Public Event LRepTimeDetailCompleted As LRepTimeDetailCompletedEventHandler
        
        ''' <summary>
        ''' RepTimeSummaryCompleted has no L-prefixed partner event. It is distinct from both time
        ''' detail events.
        ''' </summary>
        Public Event RepTimeSummaryCompleted As RepTimeSummaryCompletedEventHandler
        
        ''' <summary>
        ''' A login flow that calls both validations has to handle both ValidateConnectionCompleted
        ''' and ValidateUserCompleted, since each carries only its own result.
        ''' </summary>
        Public Event ValidateConnectionCompleted As ValidateConnectionCompletedEventHandler
        
        Public Event ValidateUserCompleted As ValidateUserCompletedEventHandler
        
        ''' <summary>
        ''' TestRelatedDataCompleted is its own event, independent of every Remove event.
        ''' </summary>
        Public Event TestRelatedDataCompleted As TestRelatedDataCompletedEventHandler
        
        Public Event GetCategoriesByFamilyIdCompleted As GetCategoriesByFamilyIdCompletedEventHandler
        
        Public Event GetItemsByCategoryIdCompleted As GetItemsByCategoryIdCompletedEventHandler
        
        Public Event GetOrdersByCustomerCompleted As GetOrdersByCustomerCompletedEventHandler
        
        ''' <summary>
        ''' GetSetupCompanyCompleted and SetSetupCompanyCompleted are separate, so a save handler is
        ''' no place to expect fresh setup values unless it starts a new read.
        ''' </summary>
        Public Event GetSetupCompanyCompleted As GetSetupCompanyCompletedEventHandler
        
        Public Event GetCompanyFreightCompleted As GetCompanyFreightCompletedEventHandler
        
        ''' <summary>
        ''' Overlapping GetNewDocumentNumber calls can each lead to a raise of this event. Nothing
        ''' declared here fixes which arrives first.
        ''' </summary>
        Public Event GetNewDocumentNumberCompleted As GetNewDocumentNumberCompletedEventHandler
        
        Public Event SetSetupCompanyCompleted As SetSetupCompanyCompletedEventHandler
        
        ''' <summary>
        ''' Each filtered account list has its own event. A combo box filled from the expense list
        ''' listens to GetAccountsList_ExpenseCompleted only.
        ''' </summary>
        Public Event GetAccountsList_ExpenseCompleted As GetAccountsList_ExpenseCompletedEventHandler
        
        Public Event GetAccountsList_AssetCompleted As GetAccountsList_AssetCompletedEventHandler
        
        Public Event GetAccountsList_COGSCompleted As GetAccountsList_COGSCompletedEventHandler
        
        Public Event GetAccountsList_IncomeCompleted As GetAccountsList_IncomeCompletedEventHandler
        
        Public Event GetAccountsList_BankCompleted As GetAccountsList_BankCompletedEventHandler
        
        Public Event GetAccountsList_BankAndCreditCardCompleted As GetAccountsList_BankAndCreditCardCompletedEventHandler
        
        Public Event GetAccountsList_NotBankCompleted As GetAccountsList_NotBankCompletedEventHandler
        
        ''' <summary>
        ''' GetAccountsListCompleted carries the unfiltered list. None of the seven filtered list
        ''' events raise it.
        ''' </summary>
        Public Event GetAccountsListCompleted As GetAccountsListCompletedEventHandler
        
        Public Event GetAccountRegisterListCompleted As GetAccountRegisterListCompletedEventHandler
        
        Public Event GetAccountCompleted As GetAccountCompletedEventHandler
        
        Public Event GetAccountTypesListCompleted As GetAccountTypesListCompletedEventHandler
        
        ''' <summary>
        ''' AccountNameIsPresentCompleted and AccountIsDefaultCompleted are separate events, and
        ''' neither tells the caller about the other check.
        ''' </summary>
        Public Event AccountNameIsPresentCompleted As AccountNameIsPresentCompletedEventHandler
        
        Public Event AccountIsDefaultCompleted As AccountIsDefaultCompletedEventHandler
        
        ''' <summary>
        ''' NewAccountCompleted fires for creation and SetAccountCompleted for update. A shared
        ''' account editor handles both.
        ''' </summary>
        Public Event NewAccountCompleted As NewAccountCompletedEventHandler
        
        Public Event SetAccountCompleted As SetAccountCompletedEventHandler
        
        Public Event RemoveAccountCompleted As RemoveAccountCompletedEventHandler
        
        ''' <summary>
        ''' User events follow the six-event layout that most record types below repeat.
        ''' </summary>
        Public Event GetUsersListCompleted As GetUsersListCompletedEventHandler
        
        Public Event GetUserCompleted As GetUserCompletedEventHandler
        
        Public Event UserNameIsPresentCompleted As UserNameIsPresentCompletedEventHandler
        
        Public Event NewUserCompleted As NewUserCompletedEventHandler
        
        Public Event SetUserCompleted As SetUserCompletedEventHandler
        
        Public Event RemoveUserCompleted As RemoveUserCompletedEventHandler
        
        Public Event GetCustomerTypesListCompleted As GetCustomerTypesListCompletedEventHandler
        
        Public Event GetCustomerTypeCompleted As GetCustomerTypeCompletedEventHandler
        
        Public Event CustomerTypeNameIsPresentCompleted As CustomerTypeNameIsPresentCompletedEventHandler
        
        Public Event NewCustomerTypeCompleted As NewCustomerTypeCompletedEventHandler
        
        Public Event SetCustomerTypeCompleted As SetCustomerTypeCompletedEventHandler
        
        Public Event RemoveCustomerTypeCompleted As RemoveCustomerTypeCompletedEventHandler
        
        ''' <summary>
        ''' GetCustomersListCompleted and RepCustomerListCompleted are unrelated events for the
        ''' record list and the report.
        ''' </summary>
        Public Event GetCustomersListCompleted As GetCustomersListCompletedEventHandler
        
        ''' <summary>
        ''' GetCustomerShipToListCompleted arrives independently of GetCustomerCompleted.
        ''' </summary>
        Public Event GetCustomerShipToListCompleted As GetCustomerShipToListCompletedEventHandler
        
        Public Event GetCustomerCompleted As GetCustomerCompletedEventHandler
        
        Public Event CustomerNameIsPresentCompleted As CustomerNameIsPresentCompletedEventHandler
        
        Public Event NewCustomerCompleted As NewCustomerCompletedEventHandler
        
        Public Event SetCustomerCompleted As SetCustomerCompletedEventHandler
        
        Public Event RemoveCustomerCompleted As RemoveCustomerCompletedEventHandler
        
        Public Event GetEmployeesListCompleted As GetEmployeesListCompletedEventHandler
        
        Public Event GetEmployeeCompleted As GetEmployeeCompletedEventHandler
        
        Public Event EmployeeNameIsPresentCompleted As EmployeeNameIsPresentCompletedEventHandler
        
        Public Event NewEmployeeCompleted As NewEmployeeCompletedEventHandler
        
        Public Event SetEmployeeCompleted As SetEmployeeCompletedEventHandler
        
        Public Event RemoveEmployeeCompleted As RemoveEmployeeCompletedEventHandler
        
        Public Event GetTermsListCompleted As GetTermsListCompletedEventHandler
        
        Public Event GetTermCompleted As GetTermCompletedEventHandler
        
        Public Event TermNameIsPresentCompleted As TermNameIsPresentCompletedEventHandler
        
        Public Event NewTermCompleted As NewTermCompletedEventHandler
        
        Public Event SetTermCompleted As SetTermCompletedEventHandler
        
        Public Event RemoveTermCompleted As RemoveTermCompletedEventHandler
        
        Public Event GetVendorTypesListCompleted As GetVendorTypesListCompletedEventHandler
        
        Public Event GetVendorTypeCompleted As GetVendorTypeCompletedEventHandler
        
        Public Event VendorTypeNameIsPresentCompleted As VendorTypeNameIsPresentCompletedEventHandler
        
        Public Event NewVendorTypeCompleted As NewVendorTypeCompletedEventHandler
        
        Public Event SetVendorTypeCompleted As SetVendorTypeCompletedEventHandler
        
        Public Event RemoveVendorTypeCompleted As RemoveVendorTypeCompletedEventHandler
        
        Public Event GetVendorsListCompleted As GetVendorsListCompletedEventHandler
        
        Public Event GetVendorCompleted As GetVendorCompletedEventHandler
        
        Public Event VendorNameIsPresentCompleted As VendorNameIsPresentCompletedEventHandler
        
        Public Event NewVendorCompleted As NewVendorCompletedEventHandler
        
        Public Event SetVendorCompleted As SetVendorCompletedEventHandler
        
        Public Event RemoveVendorCompleted As RemoveVendorCompletedEventHandler
        
        ''' <summary>
        ''' GetItemsListCompleted, GetItemsByCategoryIdCompleted and RepItemListCompleted are three
        ''' separate item listing events.
        ''' </summary>
        Public Event GetItemsListCompleted As GetItemsListCompletedEventHandler
        
        Public Event GetItemCompleted As GetItemCompletedEventHandler
        
        Public Event ItemNameIsPresentCompleted As ItemNameIsPresentCompletedEventHandler
        
        Public Event NewItemCompleted As NewItemCompletedEventHandler
        
        Public Event SetItemCompleted As SetItemCompletedEventHandler
        
        Public Event RemoveItemCompleted As RemoveItemCompletedEventHandler
        
        Public Event GetFamiliesListCompleted As GetFamiliesListCompletedEventHandler
        
        Public Event GetFamilyCompleted As GetFamilyCompletedEventHandler
        
        Public Event FamilyNameIsPresentCompleted As FamilyNameIsPresentCompletedEventHandler
        
        Public Event NewFamilyCompleted As NewFamilyCompletedEventHandler
        
        Public Event SetFamilyCompleted As SetFamilyCompletedEventHandler
        
        Public Event RemoveFamilyCompleted As RemoveFamilyCompletedEventHandler
        
        Public Event GetCategoriesListCompleted As GetCategoriesListCompletedEventHandler
        
        Public Event GetCategoryCompleted As GetCategoryCompletedEventHandler
        
        Public Event CategoryNameIsPresentCompleted As CategoryNameIsPresentCompletedEventHandler
        
        Public Event NewCategoryCompleted As NewCategoryCompletedEventHandler
        
        Public Event SetCategoryCompleted As SetCategoryCompletedEventHandler
        
        Public Event RemoveCategoryCompleted As RemoveCategoryCompletedEventHandler
        
        Public Event GetNonStocksListCompleted As GetNonStocksListCompletedEventHandler
        
        Public Event GetNonStockCompleted As GetNonStockCompletedEventHandler
        
        Public Event NonStockNameIsPresentCompleted As NonStockNameIsPresentCompletedEventHandler
        
        Public Event NewNonStockCompleted As NewNonStockCompletedEventHandler
        
        Public Event SetNonStockCompleted As SetNonStockCompletedEventHandler
        
        Public Event RemoveNonStockCompleted As RemoveNonStockCompletedEventHandler
        
        ''' <summary>
        ''' Service events follow the six-event layout, with the single-record event named
        ''' GetServiceItemCompleted.
        ''' </summary>
        Public Event GetServicesListCompleted As GetServicesListCompletedEventHandler
        
        ''' <summary>
        ''' Code written to the GetX naming pattern would expect a GetServiceCompleted event. The
        ''' declared name is GetServiceItemCompleted.
        ''' </summary>
        Public Event GetServiceItemCompleted As GetServiceItemCompletedEventHandler
        
        Public Event ServiceNameIsPresentCompleted As ServiceNameIsPresentCompletedEventHandler
        
        Public Event NewServiceCompleted As NewServiceCompletedEventHandler
        
        Public Event SetServiceCompleted As SetServiceCompletedEventHandler
        
        Public Event RemoveServiceCompleted As RemoveServiceCompletedEventHandler
        
        Public Event GetTaxesListCompleted As GetTaxesListCompletedEventHandler
        
        Public Event GetTaxCompleted As GetTaxCompletedEventHandler
        
        Public Event TaxNameIsPresentCompleted As TaxNameIsPresentCompletedEventHandler
        
        Public Event NewTaxCompleted As NewTaxCompletedEventHandler
        
        Public Event SetTaxCompleted As SetTaxCompletedEventHandler
        
        Public Event RemoveTaxCompleted As RemoveTaxCompletedEventHandler
        
        Public Event GetTaxGroupsListCompleted As GetTaxGroupsListCompletedEventHandler
        
        Public Event GetTaxGroupCompleted As GetTaxGroupCompletedEventHandler
        
        Public Event TaxGroupNameIsPresentCompleted As TaxGroupNameIsPresentCompletedEventHandler
        
        Public Event NewTaxGroupCompleted As NewTaxGroupCompletedEventHandler
        
        Public Event SetTaxGroupCompleted As SetTaxGroupCompletedEventHandler
        
        Public Event RemoveTaxGroupCompleted As RemoveTaxGroupCompletedEventHandler
        
        ''' <summary>
        ''' Project events follow the six-event layout.
        ''' </summary>
        Public Event GetProjectsListCompleted As GetProjectsListCompletedEventHandler
        
        Public Event GetProjectCompleted As GetProjectCompletedEventHandler
        
        Public Event ProjectNameIsPresentCompleted As ProjectNameIsPresentCompletedEventHandler
        
        Public Event NewProjectCompleted As NewProjectCompletedEventHandler
        
        Public Event SetProjectCompleted As SetProjectCompletedEventHandler
        
        Public Event RemoveProjectCompleted As RemoveProjectCompletedEventHandler
        
        Public Event GetClassesListCompleted As GetClassesListCompletedEventHandler
        
        Public Event GetClassCompleted As GetClassCompletedEventHandler
        
        Public Event ClassNameIsPresentCompleted As ClassNameIsPresentCompletedEventHandler
        
        Public Event NewClassCompleted As NewClassCompletedEventHandler
        
        Public Event SetClassCompleted As SetClassCompletedEventHandler
        
        Public Event RemoveClassCompleted As RemoveClassCompletedEventHandler
        
        Public Event GetCustomerMessagesListCompleted As GetCustomerMessagesListCompletedEventHandler
        
        Public Event GetCustomerMessageCompleted As GetCustomerMessageCompletedEventHandler
        
        Public Event CustomerMessageNameIsPresentCompleted As CustomerMessageNameIsPresentCompletedEventHandler
        
        Public Event NewCustomerMessageCompleted As NewCustomerMessageCompletedEventHandler
        
        Public Event SetCustomerMessageCompleted As SetCustomerMessageCompletedEventHandler
        
        Public Event RemoveCustomerMessageCompleted As RemoveCustomerMessageCompletedEventHandler
        
        Public Event GetPaymentMethodsListCompleted As GetPaymentMethodsListCompletedEventHandler
        
        Public Event GetPaymentMethodCompleted As GetPaymentMethodCompletedEventHandler
        
        Public Event PaymentMethodNameIsPresentCompleted As PaymentMethodNameIsPresentCompletedEventHandler
        
        Public Event NewPaymentMethodCompleted As NewPaymentMethodCompletedEventHandler
        
        Public Event SetPaymentMethodCompleted As SetPaymentMethodCompletedEventHandler
        
        Public Event RemovePaymentMethodCompleted As RemovePaymentMethodCompletedEventHandler
        
        Public Event GetShippingMethodsListCompleted As GetShippingMethodsListCompletedEventHandler
        
        Public Event GetShippingMethodCompleted As GetShippingMethodCompletedEventHandler
        
        Public Event ShippingMethodNameIsPresentCompleted As ShippingMethodNameIsPresentCompletedEventHandler
        
        Public Event NewShippingMethodCompleted As NewShippingMethodCompletedEventHandler
        
        Public Event SetShippingMethodCompleted As SetShippingMethodCompletedEventHandler
        
        Public Event RemoveShippingMethodCompleted As RemoveShippingMethodCompletedEventHandler
        
        ''' <summary>
        ''' Memorized transaction events follow the six-event layout.
        ''' </summary>
        Public Event GetMemorizedTransactionsListCompleted As GetMemorizedTransactionsListCompletedEventHandler
        
        Public Event GetMemorizedTransactionCompleted As GetMemorizedTransactionCompletedEventHandler
        
        Public Event MemorizedTransactionNameIsPresentCompleted As MemorizedTransactionNameIsPresentCompletedEventHandler
        
        Public Event NewMemorizedTransactionCompleted As NewMemorizedTransactionCompletedEventHandler
        
        Public Event SetMemorizedTransactionCompleted As SetMemorizedTransactionCompletedEventHandler
        
        Public Event RemoveMemorizedTransactionCompleted As RemoveMemorizedTransactionCompletedEventHandler
        
        ''' <summary>
        ''' Time track events follow the six-event layout. They receive no
        ''' FindTransactionGeneralGetTimeTracksList results.
        ''' </summary>
        Public Event GetTimeTracksListCompleted As GetTimeTracksListCompletedEventHandler
        
        Public Event GetTimeTrackCompleted As GetTimeTrackCompletedEventHandler
        
        Public Event TimeTrackNameIsPresentCompleted As TimeTrackNameIsPresentCompletedEventHandler
        
        Public Event NewTimeTrackCompleted As NewTimeTrackCompletedEventHandler
        
        Public Event SetTimeTrackCompleted As SetTimeTrackCompletedEventHandler
        
        Public Event RemoveTimeTrackCompleted As RemoveTimeTrackCompletedEventHandler
        
        ''' <summary>
        ''' The bank, receivable and payable account lists raise separate events from the filtered
        ''' GetAccountsList variants, even where their contents may overlap.
        ''' </summary>
        Public Event GetBankAccountsListCompleted As GetBankAccountsListCompletedEventHandler
        
        Public Event GetAccountsReceivableListCompleted As GetAccountsReceivableListCompletedEventHandler
        
        Public Event GetAccountsPayableListCompleted As GetAccountsPayableListCompletedEventHandler
        
        ''' <summary>
        ''' Journal entry events number seven, ending with PostJournalEntryCompleted.
        ''' </summary>
        Public Event GetJournalEntriesListCompleted As GetJournalEntriesListCompletedEventHandler
        
        Public Event GetJournalEntryCompleted As GetJournalEntryCompletedEventHandler
        
        Public Event JournalEntryNameIsPresentCompleted As JournalEntryNameIsPresentCompletedEventHandler
        
        Public Event NewJournalEntryCompleted As NewJournalEntryCompletedEventHandler
        
        Public Event SetJournalEntryCompleted As SetJournalEntryCompletedEventHandler
        
        Public Event RemoveJournalEntryCompleted As RemoveJournalEntryCompletedEventHandler
        
        ''' <summary>
        ''' A refresh after posting belongs on PostJournalEntryCompleted. SetJournalEntryCompleted
        ''' and RemoveJournalEntryCompleted do not fire for a post.
        ''' </summary>
        Public Event PostJournalEntryCompleted As PostJournalEntryCompletedEventHandler
        
        Public Event GetTransfersListCompleted As GetTransfersListCompletedEventHandler
        
        Public Event GetTransferCompleted As GetTransferCompletedEventHandler
        
        Public Event TransferNameIsPresentCompleted As TransferNameIsPresentCompletedEventHandler
        
        Public Event NewTransferCompleted As NewTransferCompletedEventHandler
        
        Public Event SetTransferCompleted As SetTransferCompletedEventHandler
        
        Public Event RemoveTransferCompleted As RemoveTransferCompletedEventHandler
        
        ''' <summary>
        ''' PostTransferCompleted is raised separately from SetTransferCompleted.
        ''' </summary>
        Public Event PostTransferCompleted As PostTransferCompletedEventHandler
        
        Public Event GetAdjustmentsListCompleted As GetAdjustmentsListCompletedEventHandler
        
        Public Event GetAdjustmentCompleted As GetAdjustmentCompletedEventHandler
        
        Public Event AdjustmentNameIsPresentCompleted As AdjustmentNameIsPresentCompletedEventHandler
        
        Public Event NewAdjustmentCompleted As NewAdjustmentCompletedEventHandler
        
        Public Event SetAdjustmentCompleted As SetAdjustmentCompletedEventHandler
        
        Public Event RemoveAdjustmentCompleted As RemoveAdjustmentCompletedEventHandler
        
        ''' <summary>
        ''' PostAdjustmentCompleted is separate from SetAdjustmentCompleted.
        ''' </summary>
        Public Event PostAdjustmentCompleted As PostAdjustmentCompletedEventHandler
        
        ''' <summary>
        ''' GetOpBalancesCompleted and SetOpBalancesCompleted are independent events for reading and
        ''' writing opening balances.
        ''' </summary>
        Public Event GetOpBalancesCompleted As GetOpBalancesCompletedEventHandler
        
        Public Event SetOpBalancesCompleted As SetOpBalancesCompletedEventHandler
        
        ''' <summary>
        ''' GetBankRecCreditsCompleted and GetBankRecDebitsCompleted are separate events. Neither
        ''' one implies that the other has already arrived.
        ''' </summary>
        Public Event GetBankRecCreditsCompleted As GetBankRecCreditsCompletedEventHandler
        
        Public Event GetBankRecDebitsCompleted As GetBankRecDebitsCompletedEventHandler
        
        ''' <summary>
        ''' UpdateBankRecCompleted is distinct from both read events. It does not re-raise
        ''' GetBankRecCreditsCompleted or GetBankRecDebitsCompleted.
        ''' </summary>
        Public Event UpdateBankRecCompleted As UpdateBankRecCompletedEventHandler
        
        ''' <summary>
        ''' These FindTransactionGeneral events fire only for their own operations. A handler on
        ''' GetTransfersListCompleted, GetInvoicesListCompleted or the other plain list events
        ''' receives none of these results.
        ''' </summary>
        Public Event FindTransactionGeneralGetTransfersListCompleted As FindTransactionGeneralGetTransfersListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetAdjustmentsListCompleted As FindTransactionGeneralGetAdjustmentsListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetJournalEntriesListCompleted As FindTransactionGeneralGetJournalEntriesListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetTimeTracksListCompleted As FindTransactionGeneralGetTimeTracksListCompletedEventHandler
        
        ''' <summary>
        ''' FindTransactionGeneralGetInvoicesListCompleted is one of three invoice-list events. Wire
        ''' the one that matches the call made.
        ''' </summary>
        Public Event FindTransactionGeneralGetInvoicesListCompleted As FindTransactionGeneralGetInvoicesListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetPaymentsListCompleted As FindTransactionGeneralGetPaymentsListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetCreditsListCompleted As FindTransactionGeneralGetCreditsListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetChecksListCompleted As FindTransactionGeneralGetChecksListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetPurchaseOrdersListCompleted As FindTransactionGeneralGetPurchaseOrdersListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetVouchersListCompleted As FindTransactionGeneralGetVouchersListCompletedEventHandler
        
        Public Event FindTransactionGeneralGetBillPaymentsListCompleted As FindTransactionGeneralGetBillPaymentsListCompletedEventHandler
        
        ''' <summary>
        ''' FindTransactionBillingGetInvoicesListCompleted is distinct from both
        ''' FindTransactionGeneralGetInvoicesListCompleted and GetInvoicesListCompleted. Wire the
        ''' one that matches the call made.
        ''' </summary>
        Public Event FindTransactionBillingGetInvoicesListCompleted As FindTransactionBillingGetInvoicesListCompletedEventHandler
        
        Public Event FindTransactionBillingGetPurchaseOrdersListCompleted As FindTransactionBillingGetPurchaseOrdersListCompletedEventHandler
        
        ''' <summary>
        ''' Order events follow the six-event layout. GetOrdersByCustomerCompleted stays separate.
        ''' </summary>
        Public Event GetOrdersListCompleted As GetOrdersListCompletedEventHandler
        
        Public Event GetOrderCompleted As GetOrderCompletedEventHandler
        
        Public Event OrderNameIsPresentCompleted As OrderNameIsPresentCompletedEventHandler
        
        Public Event NewOrderCompleted As NewOrderCompletedEventHandler
        
        Public Event SetOrderCompleted As SetOrderCompletedEventHandler
        
        Public Event RemoveOrderCompleted As RemoveOrderCompletedEventHandler
        
        ''' <summary>
        ''' GetInvoicesListCompleted receives only the plain invoice list, not either
        ''' FindTransaction invoice search.
        ''' </summary>
        Public Event GetInvoicesListCompleted As GetInvoicesListCompletedEventHandler
        
        Public Event GetInvoiceCompleted As GetInvoiceCompletedEventHandler
        
        Public Event InvoiceNameIsPresentCompleted As InvoiceNameIsPresentCompletedEventHandler
        
        Public Event NewInvoiceCompleted As NewInvoiceCompletedEventHandler
        
        Public Event SetInvoiceCompleted As SetInvoiceCompletedEventHandler
        
        Public Event RemoveInvoiceCompleted As RemoveInvoiceCompletedEventHandler
        
        ''' <summary>
        ''' PostInvoiceCompleted and SetInvoiceCompleted are distinct events. A form that saves and
        ''' then posts an invoice has to handle both to know when the posting has finished.
        ''' </summary>
        Public Event PostInvoiceCompleted As PostInvoiceCompletedEventHandler
        
        ''' <summary>
        ''' Credit events number seven, with PostCreditCompleted separate from SetCreditCompleted.
        ''' </summary>
        Public Event GetCreditsListCompleted As GetCreditsListCompletedEventHandler
        
        Public Event GetCreditCompleted As GetCreditCompletedEventHandler
        
        Public Event CreditNameIsPresentCompleted As CreditNameIsPresentCompletedEventHandler
        
        Public Event NewCreditCompleted As NewCreditCompletedEventHandler
        
        Public Event SetCreditCompleted As SetCreditCompletedEventHandler
        
        Public Event RemoveCreditCompleted As RemoveCreditCompletedEventHandler
        
        Public Event PostCreditCompleted As PostCreditCompletedEventHandler
        
        ''' <summary>
        ''' Payment events follow the six-event layout with no post event.
        ''' </summary>
        Public Event GetPaymentsListCompleted As GetPaymentsListCompletedEventHandler
        
        Public Event GetPaymentCompleted As GetPaymentCompletedEventHandler
        
        Public Event PaymentNameIsPresentCompleted As PaymentNameIsPresentCompletedEventHandler
        
        Public Event NewPaymentCompleted As NewPaymentCompletedEventHandler
        
        Public Event SetPaymentCompleted As SetPaymentCompletedEventHandler
        
        Public Event RemovePaymentCompleted As RemovePaymentCompletedEventHandler
        
        ''' <summary>
        ''' GetCustomerPaymentInvoicesListCompleted is separate from GetInvoicesListCompleted and
        ''' from the payment events.
        ''' </summary>
        Public Event GetCustomerPaymentInvoicesListCompleted As GetCustomerPaymentInvoicesListCompletedEventHandler
        
        Public Event GetBilledNotShippedOrdersListCompleted As GetBilledNotShippedOrdersListCompletedEventHandler
        
        Public Event GetShippedNotInvoicedOrdersListCompleted As GetShippedNotInvoicedOrdersListCompletedEventHandler
        
        Public Event GetInvoiceShippedOrdersListCompleted As GetInvoiceShippedOrdersListCompletedEventHandler
        
        Public Event GetBillingReportOrdersListCompleted As GetBillingReportOrdersListCompletedEventHandler
        
        Public Event GetBackordersListCompleted As GetBackordersListCompletedEventHandler
        
        ''' <summary>
        ''' Each pick, ship and bill stage has a list event and a save event. A stage's list event
        ''' does not fire after its save.
        ''' </summary>
        Public Event GetPickOrdersListCompleted As GetPickOrdersListCompletedEventHandler
        
        ''' <summary>
        ''' SavePickOrderCompleted is the point to reload the pick list after a save.
        ''' </summary>
        Public Event SavePickOrderCompleted As SavePickOrderCompletedEventHandler
        
        Public Event GetShipOrdersListCompleted As GetShipOrdersListCompletedEventHandler
        
        Public Event SaveShipOrderCompleted As SaveShipOrderCompletedEventHandler
        
        Public Event GetBillOrdersListCompleted As GetBillOrdersListCompletedEventHandler
        
        Public Event SaveBillOrderCompleted As SaveBillOrderCompletedEventHandler
        
        ''' <summary>
        ''' Purchase order events number seven, including UpdatePurchaseOrderCompleted.
        ''' </summary>
        Public Event GetPurchaseOrdersListCompleted As GetPurchaseOrdersListCompletedEventHandler
        
        Public Event GetPurchaseOrderCompleted As GetPurchaseOrderCompletedEventHandler
        
        Public Event PurchaseOrderNameIsPresentCompleted As PurchaseOrderNameIsPresentCompletedEventHandler
        
        Public Event NewPurchaseOrderCompleted As NewPurchaseOrderCompletedEventHandler
        
        Public Event SetPurchaseOrderCompleted As SetPurchaseOrderCompletedEventHandler
        
        ''' <summary>
        ''' UpdatePurchaseOrderCompleted is raised independently of SetPurchaseOrderCompleted. A
        ''' handler written for one will not run after the other.
        ''' </summary>
        Public Event UpdatePurchaseOrderCompleted As UpdatePurchaseOrderCompletedEventHandler
        
        Public Event RemovePurchaseOrderCompleted As RemovePurchaseOrderCompletedEventHandler
        
        ''' <summary>
        ''' Voucher events number seven, ending with PostVoucherCompleted.
        ''' </summary>
        Public Event GetVouchersListCompleted As GetVouchersListCompletedEventHandler
        
        Public Event GetVoucherCompleted As GetVoucherCompletedEventHandler
        
        Public Event VoucherNameIsPresentCompleted As VoucherNameIsPresentCompletedEventHandler
        
        Public Event NewVoucherCompleted As NewVoucherCompletedEventHandler
        
        Public Event SetVoucherCompleted As SetVoucherCompletedEventHandler
        
        Public Event RemoveVoucherCompleted As RemoveVoucherCompletedEventHandler
        
        Public Event PostVoucherCompleted As PostVoucherCompletedEventHandler
        
        ''' <summary>
        ''' GetChecksListCompleted and GetPrintChecksListCompleted are separate events for the
        ''' general and the print lists.
        ''' </summary>
        Public Event GetChecksListCompleted As GetChecksListCompletedEventHandler
        
        ''' <summary>
        ''' A print screen handles GetPrintChecksListCompleted. It receives nothing from
        ''' GetChecksList calls.
        ''' </summary>
        Public Event GetPrintChecksListCompleted As GetPrintChecksListCompletedEventHandler
        
        Public Event GetCheckCompleted As GetCheckCompletedEventHandler
        
        ''' <summary>
        ''' This event belongs to GetCheckByID alone. Handlers on GetCheckCompleted do not receive
        ''' its result.
        ''' </summary>
        Public Event GetCheckByIDCompleted As GetCheckByIDCompletedEventHandler
        
        Public Event CheckNameIsPresentCompleted As CheckNameIsPresentCompletedEventHandler
        
        Public Event NewCheckCompleted As NewCheckCompletedEventHandler
        
        ''' <summary>
        ''' RemoveCheckCompleted fires only for removals, apart from VoidCheckCompleted.
        ''' </summary>
        Public Event RemoveCheckCompleted As RemoveCheckCompletedEventHandler
        
        ''' <summary>
        ''' VoidCheckCompleted is distinct from RemoveCheckCompleted. Code that refreshes a check
        ''' list after either action must subscribe to each one it uses.
        ''' </summary>
        Public Event VoidCheckCompleted As VoidCheckCompletedEventHandler
        
        ''' <summary>
        ''' GetBillPaymentsListCompleted and GetBillPaymentDetailsListCompleted are separate events.
        ''' </summary>
        Public Event GetBillPaymentsListCompleted As GetBillPaymentsListCompletedEventHandler
        
        Public Event GetBillPaymentDetailsListCompleted As GetBillPaymentDetailsListCompletedEventHandler
        
        ''' <summary>
        ''' BillPaymentSubmitCompleted is separate from both bill payment list events and from
        ''' PayMultipleVendorSubmitCompleted.
        ''' </summary>
        Public Event BillPaymentSubmitCompleted As BillPaymentSubmitCompletedEventHandler
        
        ''' <summary>
        ''' The details list and the submission for multi-vendor payment raise two different events.
        ''' </summary>
        Public Event GetPayMultipleVendorDetailsListCompleted As GetPayMultipleVendorDetailsListCompletedEventHandler
        
        ''' <summary>
        ''' PayMultipleVendorSubmitCompleted is the last event. Like every event here, it runs
        ''' nothing when no handler is attached.
        ''' </summary>
        Public Event PayMultipleVendorSubmitCompleted As PayMultipleVendorSubmitCompletedEventHandler
        
    End Class
    
End Namespace
