Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim AREntInv As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Invoices")
        Dim ARPrtInv As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print/Post Invoices")
        Dim ARPostPmt As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Post Pmts/Credits")
        Dim ARVoidInv As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Unposted Invoice")
        Dim ARVoidInv2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Posted Invoice")
        Dim ARVoidPay As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Payment")
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Entries", New System.Windows.Forms.TreeNode() {ARVoidInv, ARVoidInv2, ARVoidPay})
        Dim POEnter As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter POs")
        Dim POPrint As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print PO")
        Dim POVoid As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void PO")
        Dim PORec As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Receipts")
        Dim POCopy As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Copy POs by Job")
        Dim PODel As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delete POs by Job")
        Dim WMWarJobs As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Warranty Jobs")
        Dim WMWO As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Orders")
        Dim WMSR As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Service Requests")
        Dim WMTasks As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tasks")
        Dim PREntTim As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Time")
        Dim PRBatSel As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Batch Selection")
        Dim PRPrvByBatch As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Batch")
        Dim PRPrvByEmp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Employee")
        Dim PRPrvByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Job")
        Dim PrPrvByGL As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By G/L Account")
        Dim PRPrvTime As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Preview Time", New System.Windows.Forms.TreeNode() {PRPrvByBatch, PRPrvByEmp, PRPrvByJob, PrPrvByGL})
        Dim PRDelEnt As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delete Entries")
        Dim GLJrnEnt As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Journal Entry")
        Dim GLCashRcp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cash Receipts")
        Dim JCEnterCosts As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Job Costs")
        Dim JCEnterClos As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Closing Statements")
        Dim APEnterPurchases As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Invoices/Manual Chks")
        Dim APUnpostedInv As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Unposted Entry")
        Dim APVoidPosted As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Posted Entry")
        Dim APVoidrec As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Unpaid Rec. Charge")
        Dim APVoidInv As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Entries", New System.Windows.Forms.TreeNode() {APUnpostedInv, APVoidPosted, APVoidrec})
        Dim APWriteChks As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Write Checks")
        Dim APQckPay As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quick Pay")
        Dim APVoidChk As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Check")
        Dim JCMaintDraw As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Maintain Draw Schedules")
        Dim JCDrwTemplate As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Draw Schedule Template")
        Dim JCPrtDraw As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print Draw Schedule")
        Dim JCPrtSumm As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Summary Report")
        Dim PRCalc As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Calculate Checks")
        Dim PRJournalCur As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Journal (Current)")
        Dim PRQckChkSum As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quick Check Summary")
        Dim PRPrtChks As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print Checks")
        Dim AROpnItmAg As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Item Aging")
        Dim ARCustList As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Lists")
        Dim ARCustAct As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Activity")
        Dim ARInvReg As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoice Register")
        Dim ARHstByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billing History by Job")
        Dim ARPmtHist As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Payment History")
        Dim ARSlsTax As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales Tax by County")
        Dim POOpnPO As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open PO Report")
        Dim POReg As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PO Register")
        Dim POQuote As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quote Request")
        Dim POBillToDate As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billed-to-Date")
        Dim POVar As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Variance")
        Dim POSch As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Schedule")
        Dim POEst As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Estimate")
        Dim POPriceBook As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Price Book")
        Dim WMJobs As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Warranty Jobs")
        Dim WMCatg As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Categories List")
        Dim WMChgBack As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Charge Backs")
        Dim WMWO2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Order")
        Dim WMWOSum As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Order Summary")
        Dim WMWODet As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Order Detail")
        Dim WMWOByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Orders by Job")
        Dim WMWOByVen As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Works Orders by Vendor")
        Dim WMWORpts As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Work Orders", New System.Windows.Forms.TreeNode() {WMWO2, WMWOSum, WMWODet, WMWOByJob, WMWOByVen})
        Dim WMPIWrkSheet As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Worksheet")
        Dim WMPIOpnItmByContact As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Items by Contact")
        Dim WMPIOpnItmByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Items by Job")
        Dim WMPICustSumByContact As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Summ. by Contact")
        Dim WMPICustSumByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Summ. by Job")
        Dim WMPICustDet As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Detail")
        Dim WMPISubVenSum As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sub/Vendor Summary")
        Dim WMPISubVenDet As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sub/Vendor Detail")
        Dim WMPIItmByCust As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Items by Customer")
        Dim WMPIItmByDate As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Items by Date")
        Dim WMPISch As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Schedule")
        Dim WMPIVenAnal As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Analysis")
        Dim WMPIItmByCat As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Items by Category")
        Dim WMSRRpts As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Service Requests", New System.Windows.Forms.TreeNode() {WMPIWrkSheet, WMPIOpnItmByContact, WMPIOpnItmByJob, WMPICustSumByContact, WMPICustSumByJob, WMPICustDet, WMPISubVenSum, WMPISubVenDet, WMPIItmByCust, WMPIItmByDate, WMPISch, WMPIVenAnal, WMPIItmByCat})
        Dim WMTaskRpts As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tasks")
        Dim PRJournal As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Payroll Journal")
        Dim PRLabByEmp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Employee")
        Dim PRLabByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Job")
        Dim PRLabByGL As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By G/L Account")
        Dim PRLabPhase As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Cost Phase")
        Dim PRLabWC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By WC Code")
        Dim PRLabor As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Labor Distribution", New System.Windows.Forms.TreeNode() {PRLabByEmp, PRLabByJob, PRLabByGL, PRLabPhase, PRLabWC})
        Dim PRChkRegByChkNo As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Check Number")
        Dim PRChkRegByDate As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Date")
        Dim PRChkRegByEmp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Employee")
        Dim PRChkReg As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Check Register", New System.Windows.Forms.TreeNode() {PRChkRegByChkNo, PRChkRegByDate, PRChkRegByEmp})
        Dim PREmpPhone As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Phone Numbers")
        Dim PREmpAddr As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Address List")
        Dim PREmpDed As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deductions")
        Dim PREmpSick As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sick, Vacation, Holiday")
        Dim PREmpMast As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Master List")
        Dim PREmpQuick As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quick List")
        Dim PREmp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employee", New System.Windows.Forms.TreeNode() {PREmpPhone, PREmpAddr, PREmpDed, PREmpSick, PREmpMast, PREmpQuick})
        Dim JCSumActual As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Actual Costs")
        Dim JCSumMarkup As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Markup Costs")
        Dim JCSumBillings As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billings vs Cost-to-Date")
        Dim JCSumPercent As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Percentage Complete")
        Dim JCSumDP As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Draw and Profit")
        Dim JCSumLoanDraw As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Loan Draw Status")
        Dim JCSumDrawEquity As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Draw Equity")
        Dim JCSumProfile As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Cost Profile")
        Dim JCSumJobByProj As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Project")
        Dim JCSumJobByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Job Number")
        Dim JCSumJobByLot As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Lot Number")
        Dim JCSumJobList As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job List", New System.Windows.Forms.TreeNode() {JCSumJobByProj, JCSumJobByJob, JCSumJobByLot})
        Dim JCSumCO As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Change Orders")
        Dim JCSumByType As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Cost By Type")
        Dim JCSumAddList As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Address Listing")
        Dim JCSumJobRecap As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Recap")
        Dim JCSummary As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Summary", New System.Windows.Forms.TreeNode() {JCSumActual, JCSumMarkup, JCSumBillings, JCSumPercent, JCSumDP, JCSumLoanDraw, JCSumDrawEquity, JCSumProfile, JCSumJobList, JCSumCO, JCSumByType, JCSumAddList, JCSumJobRecap})
        Dim JCPhase As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Cost by Phase")
        Dim JCPhDollars As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dollars Only")
        Dim JCPHDollarsUnits As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dollars and Units")
        Dim JCPHByType As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Type Cost")
        Dim JCPHMat As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Materials ")
        Dim JCPHSubs As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Subcontractors")
        Dim JCPHLabor As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Labor")
        Dim JCPHEquip As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Equipment")
        Dim JCPHProjWrk As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projected Final Cost Worksheet")
        Dim JCPHProjSum As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projected Final Cost Summary")
        Dim JCPHCostToCompl As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cost to Complete Inspection")
        Dim JCPHCompl As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Completed Phases")
        Dim JCPHSq As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Costs by Square Ft")
        Dim JCPHComp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Comparison")
        Dim JCPHEstWrk As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Estimate Worksheet")
        Dim JCPHOver As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Over Estimate")
        Dim JCPHUnder As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Under Estimate")
        Dim JCPHProjFinAbs As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projected Final - Absolute")
        Dim JCPhase2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Cost by Phase", New System.Windows.Forms.TreeNode() {JCPhase, JCPhDollars, JCPHDollarsUnits, JCPHByType, JCPHMat, JCPHSubs, JCPHLabor, JCPHEquip, JCPHProjWrk, JCPHProjSum, JCPHCostToCompl, JCPHCompl, JCPHSq, JCPHComp, JCPHEstWrk, JCPHOver, JCPHUnder, JCPHProjFinAbs})
        Dim JCJTDDetail As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("All Cost Items Detail")
        Dim JCJTDSummary As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("All Cost Items Summary")
        Dim JCJTDSumByDateDet As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Summary by Date Detail")
        Dim JCJTDSumByJob As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Summary by Date by Job")
        Dim JCJTDVenAudDet As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Audit Detail")
        Dim JCJTDVenAudSum As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Audit Summary")
        Dim MonthlyJC As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Monthly Report")
        Dim JCDetail As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("JTD Detail", New System.Windows.Forms.TreeNode() {JCJTDDetail, JCJTDSummary, JCJTDSumByDateDet, JCJTDSumByJob, JCJTDVenAudDet, JCJTDVenAudSum, MonthlyJC})
        Dim JCPlanSummary As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Summary by Plan")
        Dim JCPlanYTD As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Plan - YTD")
        Dim JCPlan As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("By Plan", New System.Windows.Forms.TreeNode() {JCPlanSummary, JCPlanYTD})
        Dim GPProj As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gross Profit by Project")
        Dim CloseStats As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Closing Statistics")
        Dim CloseStatPlan As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Closing Stats by Plan")
        Dim CloseSch As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Closing Schedule")
        Dim SaleTrends As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales Trends")
        Dim InvStat As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory Status")
        Dim InvEquity As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory Equity")
        Dim SalesGross As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales and Gross Profit", New System.Windows.Forms.TreeNode() {GPProj, CloseStats, CloseStatPlan, CloseSch, SaleTrends, InvStat, InvEquity})
        Dim APOpenAging As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Item Aging")
        Dim APChkReg As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Check Register")
        Dim APVendorLists As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Lists")
        Dim APWCIns As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Worker's Comp Insurance")
        Dim APWCStatus As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Worker's Comp Status")
        Dim APGLIns As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Liability Insurance")
        Dim APGLStatus As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Liability Status")
        Dim APSubPmt As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sub. Payment Summary")
        Dim APCashFlow As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cash Flow Forecast")
        Dim AP1099 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1099 Processing")
        Dim GLFinStmts As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Financial Statements")
        Dim GeneralLedger As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Ledger")
        Dim GLTrlBal As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Trial Balance")
        Dim GLAcctBal As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Account Balance Inquiry")
        Dim GLJrnLists As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Journal List")
        Dim GLChart2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chart of Accounts List")
        Dim GLTrialBalWk As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Trial Balance Worksheet")
        Dim ARCus2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim ARPmtTrm As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Payment Terms")
        Dim ARBilCat As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Categories")
        Dim ARState As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("State Table")
        Dim ARCnty As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("County Table")
        Dim PRComp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Company")
        Dim PRDept As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Departments")
        Dim PRWrkComp As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Worker's Comp")
        Dim PREmp2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employee")
        Dim PRTaxFed As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Federal")
        Dim PRTaxSt As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("State")
        Dim PRTaxLocal As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Local")
        Dim PRTax As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tax Tables", New System.Windows.Forms.TreeNode() {PRTaxFed, PRTaxSt, PRTaxLocal})
        Dim WMProj As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projects")
        Dim WMJobs2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Jobs")
        Dim WMVen As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendors")
        Dim WMCatg2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Categories")
        Dim POVen As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendors")
        Dim POPriBk As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Price Book")
        Dim POCatg As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Category")
        Dim POTrm As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Terms")
        Dim POUOM As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unit of Measure")
        Dim POShipVia As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ship Via")
        Dim POShipIns As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shipping Instructions")
        Dim POMfgPart As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mfg Part Numbers")
        Dim APVen As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendors")
        Dim APTerms As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Terms")
        Dim APWrkCompCls As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Worker's Comp Classes")
        Dim APRecChgs As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Recurring Charges")
        Dim GLChart As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chart of Accounts")
        Dim GLSource As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Source Description")
        Dim GLDept As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Departments")
        Dim JCProj As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projects")
        Dim JCJobs As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Jobs")
        Dim JCJobPhase As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Cost Phases (All Jobs)")
        Dim JCEntEst As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Estimates")
        Dim JCLoadEst As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Load Estimates")
        Dim JCPhaDict As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cost Phase Dictionary")
        Dim JCState As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("State Table")
        Dim JCCounty As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("County Table")
        Dim JCLender As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lenders")
        Dim ClearCategoryBalances As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Category Balances")
        Dim ResetPONumberLock As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reset PO Number Lock")
        Dim ResetVPONumberLock As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reset VPO Number Lock")
        Dim PurgePOHistory As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Purge PO History")
        Dim VoidPayrollCheck As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Void Payroll Check")
        Dim JournalYTD As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Journal YTD")
        Dim LaborDistribution As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Labor Distribution")
        Dim AllEmployeesYTD As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("All Employees YTD")
        Dim ClearBalances As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Balances", New System.Windows.Forms.TreeNode() {JournalYTD, LaborDistribution, AllEmployeesYTD})
        Dim EnterTaxInfo As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enter Tax Info for Ded/Benefits")
        Dim CalculateW2s As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Calculate W2s")
        Dim ReviewEditW2s As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Review/Edit W2s")
        Dim PrintW2s As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print W2s")
        Dim W2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W2", New System.Windows.Forms.TreeNode() {EnterTaxInfo, CalculateW2s, ReviewEditW2s, PrintW2s})
        Dim Node02 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Current Costs")
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Estimates from Jobs")
        Dim Node11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delete Cost Phase Dictionary")
        Dim ClearVendorBalances As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Vendor Balances")
        Dim ClearCheckHistory As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Check History")
        Dim ChangeCheckNumber As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Change Check Number")
        Dim DeleteVoidedCheck As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delete Voided Check")
        Dim GLUtilClrTrn As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Transactions")
        Dim GLUtilYE As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Year End Company")
        Dim GLUtilYEJE As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Year-End Journal Entry")
        Dim GLSpecClrAmt As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clear Account Amounts")
        Dim GLSpecInsDol As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Insert $1 in All Accts")
        Dim GLSpecChgGL As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Change G/L Acct No")
        Dim GLSpecRecalc As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Recalculate Financials")
        Dim GLUtilSpec As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Special Utilities", New System.Windows.Forms.TreeNode() {GLSpecClrAmt, GLSpecInsDol, GLSpecChgGL, GLSpecRecalc})
        Dim uiStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim uiStatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Me.PopupMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.uiEntry = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiEntryContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.uipReportFolders = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipReportFoldersContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.uipEntry = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiReports = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiMaintenance = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiMaintenanceContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.uiPanel1 = New Janus.Windows.UI.Dock.UIPanel()
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uipNavigator = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiNavEntry = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uipAPEntry1 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipAPEntry1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwAREntry = New System.Windows.Forms.TreeView()
        Me.tvwPOEntry = New System.Windows.Forms.TreeView()
        Me.tvwWMEntry = New System.Windows.Forms.TreeView()
        Me.tvwPREntry = New System.Windows.Forms.TreeView()
        Me.tvwGLEntry = New System.Windows.Forms.TreeView()
        Me.tvwJCEntry = New System.Windows.Forms.TreeView()
        Me.tvwAPEntry = New System.Windows.Forms.TreeView()
        Me.uiChkWriting = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uipAPChkWriting = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipAPChkWritingContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwAPChks = New System.Windows.Forms.TreeView()
        Me.uiDrawSch = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uipJCDraw1 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipJCDraw1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwJCDraw = New System.Windows.Forms.TreeView()
        Me.uiProcessing = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uipProcessing = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipProcessingContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwPRProcessing = New System.Windows.Forms.TreeView()
        Me.uiNavReports = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uipReporting = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipReportingContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwARReports = New System.Windows.Forms.TreeView()
        Me.tvwPOReports = New System.Windows.Forms.TreeView()
        Me.tvwWMReports = New System.Windows.Forms.TreeView()
        Me.tvwPRReports = New System.Windows.Forms.TreeView()
        Me.tvwJCReports = New System.Windows.Forms.TreeView()
        Me.tvwAPReports = New System.Windows.Forms.TreeView()
        Me.tvwGLReports = New System.Windows.Forms.TreeView()
        Me.uipReporting2 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipReporting2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.pnlOutputOptions = New System.Windows.Forms.Panel()
        Me.picHTML = New System.Windows.Forms.PictureBox()
        Me.btnMSWord = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.RadioButton()
        Me.picPDF = New System.Windows.Forms.PictureBox()
        Me.btnMSExcel = New System.Windows.Forms.RadioButton()
        Me.btnPreview = New System.Windows.Forms.RadioButton()
        Me.picPreview = New System.Windows.Forms.PictureBox()
        Me.btnPDF = New System.Windows.Forms.RadioButton()
        Me.picMSWord = New System.Windows.Forms.PictureBox()
        Me.btnHTML = New System.Windows.Forms.RadioButton()
        Me.picMSExcel = New System.Windows.Forms.PictureBox()
        Me.picPrint = New System.Windows.Forms.PictureBox()
        Me.uiNavMaintenance = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uipAPMaint1 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipAPMaint1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwARMaint = New System.Windows.Forms.TreeView()
        Me.tvwPRMaint = New System.Windows.Forms.TreeView()
        Me.tvwWMMaint = New System.Windows.Forms.TreeView()
        Me.tvwPOMaint = New System.Windows.Forms.TreeView()
        Me.tvwAPMaint = New System.Windows.Forms.TreeView()
        Me.tvwGLMaint = New System.Windows.Forms.TreeView()
        Me.tvwJCMaint = New System.Windows.Forms.TreeView()
        Me.uiNavUtilities = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uipUtilities = New Janus.Windows.UI.Dock.UIPanel()
        Me.uipReportsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.tvwARUtil = New System.Windows.Forms.TreeView()
        Me.tvwPOUtil = New System.Windows.Forms.TreeView()
        Me.tvwPRUtil = New System.Windows.Forms.TreeView()
        Me.tvwJCUtil = New System.Windows.Forms.TreeView()
        Me.tvwAPUtil = New System.Windows.Forms.TreeView()
        Me.tvwGLUtil = New System.Windows.Forms.TreeView()
        Me.uipWorkSpace = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiWorkSpace = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiWorkSpaceContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.CometDataSet = New JobBooks101.CometDatabaseDataSet()
        Me.MainDataSet = New JobBooks101.MainDataSet()
        Me.StatusBar = New Janus.Windows.UI.StatusBar.UIStatusBar()
        Me.VisualStyleManager1 = New Janus.Windows.Common.VisualStyleManager(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.objFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ribbonControl = New Janus.Windows.Ribbon.Ribbon()
        Me.cmdOpenCompany = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdLogInAsDifferentUser = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdConnectToDB = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdTools = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdDefinePrinter = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdDefineSecurity = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdDataDiagnostics = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdSystemAdmin = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdHelp = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdHelpContents = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdDocumentation = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdWebSite = New Janus.Windows.Ribbon.DropDownCommand()
        Me.cmdAbout = New Janus.Windows.Ribbon.DropDownCommand()
        Me.ribPayables = New Janus.Windows.Ribbon.RibbonTab()
        Me.grpAPEntry = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdAPInvEntry = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdAPWriteChecks = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdAPQuickPay = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdAPBankRec = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpAPMaint = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdAPVendors = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdAPTerms = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpAPReports = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdAPOpenItem = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdAPChkReg = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdAPJTDDetails = New Janus.Windows.Ribbon.ButtonCommand()
        Me.ribJobCost = New Janus.Windows.Ribbon.RibbonTab()
        Me.grpJCEntry = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdJCEnterCosts = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdJCEnterClos = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpJCEstimates = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdJCEnterEst = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdJCLoadEst = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpJCMaint = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdJCSetupProjects = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdJCSetupJobs = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpJCReports = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdJCRptPhase = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdJCRptJTD = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdJCRptSumm = New Janus.Windows.Ribbon.ButtonCommand()
        Me.ribGenLedger = New Janus.Windows.Ribbon.RibbonTab()
        Me.grpGLEntry = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdGLJE = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdGLCashRec = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpGLMaint = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdGLChOfAcct = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdGLSrcDesc = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpGLReports = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdGLAcctInq = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdGLGenLedg = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdGLFinan = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdGLTrial = New Janus.Windows.Ribbon.ButtonCommand()
        Me.ribReceivables = New Janus.Windows.Ribbon.RibbonTab()
        Me.grpAREntry = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdAREntInv = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdARPrtInv = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdARPostPmts = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpARMaint = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdARCust = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdARCatg = New Janus.Windows.Ribbon.ButtonCommand()
        Me.grpARReports = New Janus.Windows.Ribbon.RibbonGroup()
        Me.cmdAROpnItm = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdARCustList = New Janus.Windows.Ribbon.ButtonCommand()
        Me.cmdPurchase = New Janus.Windows.Ribbon.DropDownCommand()
        CType(Me.uiEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiEntry.SuspendLayout()
        CType(Me.uipReportFolders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipReportFolders.SuspendLayout()
        CType(Me.uipEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiMaintenance.SuspendLayout()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel1.SuspendLayout()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uipNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipNavigator.SuspendLayout()
        CType(Me.uiNavEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiNavEntry.SuspendLayout()
        CType(Me.uipAPEntry1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipAPEntry1.SuspendLayout()
        Me.uipAPEntry1Container.SuspendLayout()
        CType(Me.uiChkWriting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiChkWriting.SuspendLayout()
        CType(Me.uipAPChkWriting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipAPChkWriting.SuspendLayout()
        Me.uipAPChkWritingContainer.SuspendLayout()
        CType(Me.uiDrawSch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiDrawSch.SuspendLayout()
        CType(Me.uipJCDraw1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipJCDraw1.SuspendLayout()
        Me.uipJCDraw1Container.SuspendLayout()
        CType(Me.uiProcessing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiProcessing.SuspendLayout()
        CType(Me.uipProcessing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipProcessing.SuspendLayout()
        Me.uipProcessingContainer.SuspendLayout()
        CType(Me.uiNavReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiNavReports.SuspendLayout()
        CType(Me.uipReporting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipReporting.SuspendLayout()
        Me.uipReportingContainer.SuspendLayout()
        CType(Me.uipReporting2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipReporting2.SuspendLayout()
        Me.uipReporting2Container.SuspendLayout()
        Me.pnlOutputOptions.SuspendLayout()
        CType(Me.picHTML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMSWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMSExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiNavMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiNavMaintenance.SuspendLayout()
        CType(Me.uipAPMaint1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipAPMaint1.SuspendLayout()
        Me.uipAPMaint1Container.SuspendLayout()
        CType(Me.uiNavUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiNavUtilities.SuspendLayout()
        CType(Me.uipUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipUtilities.SuspendLayout()
        Me.uipReportsContainer.SuspendLayout()
        CType(Me.uipWorkSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uipWorkSpace.SuspendLayout()
        CType(Me.uiWorkSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiWorkSpace.SuspendLayout()
        CType(Me.CometDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PopupMenu
        '
        Me.PopupMenu.Name = "PopupMenu"
        Me.PopupMenu.Size = New System.Drawing.Size(61, 4)
        '
        'uiEntry
        '
        Me.uiEntry.AllowResize = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiEntry.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.Panel
        Me.uiEntry.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiEntry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiEntry.InnerContainer = Me.uiEntryContainer
        Me.uiEntry.Location = New System.Drawing.Point(0, 25)
        Me.uiEntry.Name = "uiEntry"
        Me.uiEntry.Size = New System.Drawing.Size(237, 387)
        Me.uiEntry.TabIndex = 4
        Me.uiEntry.Text = "Entry"
        '
        'uiEntryContainer
        '
        Me.uiEntryContainer.Location = New System.Drawing.Point(0, 0)
        Me.uiEntryContainer.Name = "uiEntryContainer"
        Me.uiEntryContainer.Size = New System.Drawing.Size(237, 387)
        Me.uiEntryContainer.TabIndex = 0
        '
        'uipReportFolders
        '
        Me.uipReportFolders.AllowResize = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uipReportFolders.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.Panel
        Me.uipReportFolders.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipReportFolders.InnerContainer = Me.uipReportFoldersContainer
        Me.uipReportFolders.Location = New System.Drawing.Point(0, 25)
        Me.uipReportFolders.Name = "uipReportFolders"
        Me.uipReportFolders.Size = New System.Drawing.Size(237, 355)
        Me.uipReportFolders.TabIndex = 4
        '
        'uipReportFoldersContainer
        '
        Me.uipReportFoldersContainer.Location = New System.Drawing.Point(0, 0)
        Me.uipReportFoldersContainer.Name = "uipReportFoldersContainer"
        Me.uipReportFoldersContainer.Size = New System.Drawing.Size(237, 355)
        Me.uipReportFoldersContainer.TabIndex = 0
        '
        'uipEntry
        '
        Me.uipEntry.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uipEntry.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uipEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uipEntry.Location = New System.Drawing.Point(0, 0)
        Me.uipEntry.Name = "uipEntry"
        Me.uipEntry.Size = New System.Drawing.Size(237, 412)
        Me.uipEntry.TabIndex = 4
        Me.uipEntry.Text = "Entry"
        '
        'uiReports
        '
        Me.uiReports.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiReports.Location = New System.Drawing.Point(0, 0)
        Me.uiReports.Name = "uiReports"
        Me.uiReports.Size = New System.Drawing.Size(237, 380)
        Me.uiReports.TabIndex = 4
        Me.uiReports.Text = "Reports"
        '
        'uiMaintenance
        '
        Me.uiMaintenance.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiMaintenance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiMaintenance.InnerContainer = Me.uiMaintenanceContainer
        Me.uiMaintenance.Location = New System.Drawing.Point(0, 0)
        Me.uiMaintenance.Name = "uiMaintenance"
        Me.uiMaintenance.Size = New System.Drawing.Size(237, 348)
        Me.uiMaintenance.TabIndex = 4
        Me.uiMaintenance.Text = "Maintenance"
        '
        'uiMaintenanceContainer
        '
        Me.uiMaintenanceContainer.Location = New System.Drawing.Point(0, 0)
        Me.uiMaintenanceContainer.Name = "uiMaintenanceContainer"
        Me.uiMaintenanceContainer.Size = New System.Drawing.Size(237, 348)
        Me.uiMaintenanceContainer.TabIndex = 0
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(237, 316)
        Me.uiPanel1Container.TabIndex = 0
        Me.uiPanel1Container.Visible = False
        '
        'uiPanel1
        '
        Me.uiPanel1.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Size = New System.Drawing.Size(237, 316)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Panel 1"
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.DefaultPanelSettings.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiPanelManager1.DefaultPanelSettings.ImageSize = New System.Drawing.Size(16, 16)
        Me.UiPanelManager1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'uipNavigator
        '
        Me.uipNavigator.Id = New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f")
        Me.uipNavigator.StaticGroup = True
        '
        'uiNavEntry
        '
        Me.uiNavEntry.Id = New System.Guid("099fe6c0-66b3-400a-bd14-fc3bc4c4003c")
        Me.uiNavEntry.StaticGroup = True
        '
        'uipAPEntry1
        '
        Me.uipAPEntry1.Id = New System.Guid("4428461e-0e64-46a7-bf0f-a87812efd05c")
        '
        'uiNavEntry
        '
        Me.uiNavEntry.Panels.Add(Me.uipAPEntry1)
        Me.uipNavigator.Panels.Add(Me.uiNavEntry)
        '
        'uiChkWriting
        '
        Me.uiChkWriting.Id = New System.Guid("10c93c40-2df1-4f56-a429-d46a4ca56cc7")
        Me.uiChkWriting.StaticGroup = True
        '
        'uipAPChkWriting
        '
        Me.uipAPChkWriting.Id = New System.Guid("72eb2854-181d-424c-bedc-cd46490cb111")
        '
        'uiChkWriting
        '
        Me.uiChkWriting.Panels.Add(Me.uipAPChkWriting)
        Me.uipNavigator.Panels.Add(Me.uiChkWriting)
        '
        'uiDrawSch
        '
        Me.uiDrawSch.Id = New System.Guid("76b26cd7-ae3e-4e40-a482-3cd05bc34861")
        Me.uiDrawSch.StaticGroup = True
        '
        'uipJCDraw1
        '
        Me.uipJCDraw1.Id = New System.Guid("30b7e469-b520-4155-bf12-6ffae88f50b3")
        '
        'uiDrawSch
        '
        Me.uiDrawSch.Panels.Add(Me.uipJCDraw1)
        Me.uipNavigator.Panels.Add(Me.uiDrawSch)
        '
        'uiProcessing
        '
        Me.uiProcessing.Id = New System.Guid("381621d4-e5a4-4d67-81e6-c31eb775bbeb")
        Me.uiProcessing.StaticGroup = True
        '
        'uipProcessing
        '
        Me.uipProcessing.Id = New System.Guid("32915e96-96b8-4fcb-b51d-cafe1b76128c")
        '
        'uiProcessing
        '
        Me.uiProcessing.Panels.Add(Me.uipProcessing)
        Me.uipNavigator.Panels.Add(Me.uiProcessing)
        '
        'uiNavReports
        '
        Me.uiNavReports.Id = New System.Guid("f5c1bd47-aac0-412a-99e5-645b2c442434")
        Me.uiNavReports.StaticGroup = True
        '
        'uipReporting
        '
        Me.uipReporting.Id = New System.Guid("d5cd9d5a-9c90-4909-b303-6bd0e79f0146")
        '
        'uiNavReports
        '
        Me.uiNavReports.Panels.Add(Me.uipReporting)
        '
        'uipReporting2
        '
        Me.uipReporting2.Id = New System.Guid("67494eb3-94b6-47be-99bf-77e95ec2f6da")
        '
        'uiNavReports
        '
        Me.uiNavReports.Panels.Add(Me.uipReporting2)
        Me.uipNavigator.Panels.Add(Me.uiNavReports)
        '
        'uiNavMaintenance
        '
        Me.uiNavMaintenance.Id = New System.Guid("ef1399c5-918a-44f5-a90a-8ba7e03b364d")
        Me.uiNavMaintenance.StaticGroup = True
        '
        'uipAPMaint1
        '
        Me.uipAPMaint1.Id = New System.Guid("8a02ae83-205b-4ac0-8d3d-7ac466b23091")
        '
        'uiNavMaintenance
        '
        Me.uiNavMaintenance.Panels.Add(Me.uipAPMaint1)
        Me.uipNavigator.Panels.Add(Me.uiNavMaintenance)
        '
        'uiNavUtilities
        '
        Me.uiNavUtilities.Id = New System.Guid("8b42b39a-0e22-42c8-925a-5088489f8f6a")
        Me.uiNavUtilities.StaticGroup = True
        '
        'uipUtilities
        '
        Me.uipUtilities.Id = New System.Guid("74db295d-a17a-4314-9000-2b382bfd8387")
        '
        'uiNavUtilities
        '
        Me.uiNavUtilities.Panels.Add(Me.uipUtilities)
        Me.uipNavigator.Panels.Add(Me.uiNavUtilities)
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.Panels.Add(Me.uipNavigator)
        '
        'uipWorkSpace
        '
        Me.uipWorkSpace.Id = New System.Guid("253d07b7-0bd5-4915-85d3-bd0ac5f2c0e8")
        Me.uipWorkSpace.StaticGroup = True
        '
        'uiWorkSpace
        '
        Me.uiWorkSpace.Id = New System.Guid("87b24d0e-2c91-44cf-b363-5455802acd5b")
        '
        'uipWorkSpace
        '
        Me.uipWorkSpace.Panels.Add(Me.uiWorkSpace)
        Me.UiPanelManager1.Panels.Add(Me.uipWorkSpace)
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.TabGroupControl, Janus.Windows.UI.Dock.PanelDockStyle.Left, True, New System.Drawing.Size(211, 373), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("099fe6c0-66b3-400a-bd14-fc3bc4c4003c"), New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, 460, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("4428461e-0e64-46a7-bf0f-a87812efd05c"), New System.Guid("099fe6c0-66b3-400a-bd14-fc3bc4c4003c"), 213, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("10c93c40-2df1-4f56-a429-d46a4ca56cc7"), New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, 460, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("72eb2854-181d-424c-bedc-cd46490cb111"), New System.Guid("10c93c40-2df1-4f56-a429-d46a4ca56cc7"), 213, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("76b26cd7-ae3e-4e40-a482-3cd05bc34861"), New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, 460, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("30b7e469-b520-4155-bf12-6ffae88f50b3"), New System.Guid("76b26cd7-ae3e-4e40-a482-3cd05bc34861"), 213, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("381621d4-e5a4-4d67-81e6-c31eb775bbeb"), New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("32915e96-96b8-4fcb-b51d-cafe1b76128c"), New System.Guid("381621d4-e5a4-4d67-81e6-c31eb775bbeb"), 213, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("f5c1bd47-aac0-412a-99e5-645b2c442434"), New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("d5cd9d5a-9c90-4909-b303-6bd0e79f0146"), New System.Guid("f5c1bd47-aac0-412a-99e5-645b2c442434"), 197, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("67494eb3-94b6-47be-99bf-77e95ec2f6da"), New System.Guid("f5c1bd47-aac0-412a-99e5-645b2c442434"), 197, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("ef1399c5-918a-44f5-a90a-8ba7e03b364d"), New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8a02ae83-205b-4ac0-8d3d-7ac466b23091"), New System.Guid("ef1399c5-918a-44f5-a90a-8ba7e03b364d"), 213, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8b42b39a-0e22-42c8-925a-5088489f8f6a"), New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("74db295d-a17a-4314-9000-2b382bfd8387"), New System.Guid("8b42b39a-0e22-42c8-925a-5088489f8f6a"), 213, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("253d07b7-0bd5-4915-85d3-bd0ac5f2c0e8"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, Janus.Windows.UI.Dock.PanelDockStyle.Right, True, New System.Drawing.Size(807, 373), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("87b24d0e-2c91-44cf-b363-5455802acd5b"), New System.Guid("253d07b7-0bd5-4915-85d3-bd0ac5f2c0e8"), 460, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("f1a41498-ef60-40ab-b88f-a398a514b75f"), Janus.Windows.UI.Dock.PanelGroupStyle.TabGroupControl, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("099fe6c0-66b3-400a-bd14-fc3bc4c4003c"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("10c93c40-2df1-4f56-a429-d46a4ca56cc7"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("76b26cd7-ae3e-4e40-a482-3cd05bc34861"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("381621d4-e5a4-4d67-81e6-c31eb775bbeb"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("8b42b39a-0e22-42c8-925a-5088489f8f6a"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("ef1399c5-918a-44f5-a90a-8ba7e03b364d"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("253d07b7-0bd5-4915-85d3-bd0ac5f2c0e8"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("87b24d0e-2c91-44cf-b363-5455802acd5b"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("4428461e-0e64-46a7-bf0f-a87812efd05c"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0111a80c-684f-4763-8e74-2ecffcea160a"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("72eb2854-181d-424c-bedc-cd46490cb111"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("30b7e469-b520-4155-bf12-6ffae88f50b3"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("204f8ddd-beda-410d-8485-c55a83805639"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("32915e96-96b8-4fcb-b51d-cafe1b76128c"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("74db295d-a17a-4314-9000-2b382bfd8387"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("8a02ae83-205b-4ac0-8d3d-7ac466b23091"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2006d682-a922-4e54-86ac-b9e26eb04c06"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("f5c1bd47-aac0-412a-99e5-645b2c442434"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("d5cd9d5a-9c90-4909-b303-6bd0e79f0146"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("67494eb3-94b6-47be-99bf-77e95ec2f6da"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uipNavigator
        '
        Me.uipNavigator.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipNavigator.CaptionDoubleClickAction = Janus.Windows.UI.Dock.CaptionDoubleClickAction.Maximize
        Me.uipNavigator.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uipNavigator.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uipNavigator.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipNavigator.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uipNavigator.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.TabGroupControl
        Me.uipNavigator.Location = New System.Drawing.Point(3, 149)
        Me.uipNavigator.Name = "uipNavigator"
        Me.uipNavigator.SelectedPanel = Me.uiNavEntry
        Me.uipNavigator.Size = New System.Drawing.Size(211, 373)
        Me.uipNavigator.TabIndex = 4
        Me.uipNavigator.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uipNavigator.Text = "Navigator"
        '
        'uiNavEntry
        '
        Me.uiNavEntry.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uiNavEntry.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uiNavEntry.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavEntry.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiNavEntry.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiNavEntry.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiNavEntry.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiNavEntry.Image = CType(resources.GetObject("uiNavEntry.Image"), System.Drawing.Image)
        Me.uiNavEntry.Location = New System.Drawing.Point(0, 0)
        Me.uiNavEntry.Name = "uiNavEntry"
        Me.uiNavEntry.Size = New System.Drawing.Size(207, 109)
        Me.uiNavEntry.TabIndex = 4
        Me.uiNavEntry.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavEntry.TabStateStyles.SelectedFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavEntry.Text = "Entry"
        '
        'uipAPEntry1
        '
        Me.uipAPEntry1.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uipAPEntry1.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uipAPEntry1.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipAPEntry1.InnerContainer = Me.uipAPEntry1Container
        Me.uipAPEntry1.Location = New System.Drawing.Point(0, 23)
        Me.uipAPEntry1.Name = "uipAPEntry1"
        Me.uipAPEntry1.Size = New System.Drawing.Size(207, 86)
        Me.uipAPEntry1.TabIndex = 4
        Me.uipAPEntry1.Text = "Panel 2"
        '
        'uipAPEntry1Container
        '
        Me.uipAPEntry1Container.Controls.Add(Me.tvwAREntry)
        Me.uipAPEntry1Container.Controls.Add(Me.tvwPOEntry)
        Me.uipAPEntry1Container.Controls.Add(Me.tvwWMEntry)
        Me.uipAPEntry1Container.Controls.Add(Me.tvwPREntry)
        Me.uipAPEntry1Container.Controls.Add(Me.tvwGLEntry)
        Me.uipAPEntry1Container.Controls.Add(Me.tvwJCEntry)
        Me.uipAPEntry1Container.Controls.Add(Me.tvwAPEntry)
        Me.uipAPEntry1Container.Location = New System.Drawing.Point(1, 1)
        Me.uipAPEntry1Container.Name = "uipAPEntry1Container"
        Me.uipAPEntry1Container.Size = New System.Drawing.Size(205, 84)
        Me.uipAPEntry1Container.TabIndex = 0
        '
        'tvwAREntry
        '
        Me.tvwAREntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwAREntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwAREntry.Location = New System.Drawing.Point(0, 0)
        Me.tvwAREntry.Name = "tvwAREntry"
        AREntInv.Name = "AREntInv"
        AREntInv.Text = "Enter Invoices"
        ARPrtInv.Name = "ARPrtInv"
        ARPrtInv.Text = "Print/Post Invoices"
        ARPostPmt.Name = "ARPostPmt"
        ARPostPmt.Text = "Post Pmts/Credits"
        ARVoidInv.Name = "ARVoidInv"
        ARVoidInv.Text = "Void Unposted Invoice"
        ARVoidInv2.Name = "Node0"
        ARVoidInv2.Text = "Void Posted Invoice"
        ARVoidPay.Name = "ARVoidPay"
        ARVoidPay.Text = "Void Payment"
        Node0.Name = "ARVoid"
        Node0.Text = "Void Entries"
        Me.tvwAREntry.Nodes.AddRange(New System.Windows.Forms.TreeNode() {AREntInv, ARPrtInv, ARPostPmt, Node0})
        Me.tvwAREntry.Size = New System.Drawing.Size(205, 84)
        Me.tvwAREntry.TabIndex = 6
        '
        'tvwPOEntry
        '
        Me.tvwPOEntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPOEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPOEntry.Location = New System.Drawing.Point(0, 0)
        Me.tvwPOEntry.Name = "tvwPOEntry"
        POEnter.Name = "POEnter"
        POEnter.Text = "Enter POs"
        POPrint.Name = "POPrint"
        POPrint.Text = "Print PO"
        POVoid.Name = "POVoid"
        POVoid.Text = "Void PO"
        PORec.Name = "PORec"
        PORec.Text = "Enter Receipts"
        POCopy.Name = "POCopy"
        POCopy.Text = "Copy POs by Job"
        PODel.Name = "PODel"
        PODel.Text = "Delete POs by Job"
        Me.tvwPOEntry.Nodes.AddRange(New System.Windows.Forms.TreeNode() {POEnter, POPrint, POVoid, PORec, POCopy, PODel})
        Me.tvwPOEntry.Size = New System.Drawing.Size(205, 84)
        Me.tvwPOEntry.TabIndex = 5
        '
        'tvwWMEntry
        '
        Me.tvwWMEntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwWMEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwWMEntry.Location = New System.Drawing.Point(0, 0)
        Me.tvwWMEntry.Name = "tvwWMEntry"
        WMWarJobs.Name = "WMWarJobs"
        WMWarJobs.Text = "Warranty Jobs"
        WMWO.Name = "WMWO"
        WMWO.Text = "Work Orders"
        WMSR.Name = "WMSR"
        WMSR.Text = "Service Requests"
        WMTasks.Name = "WMTasks"
        WMTasks.Text = "Tasks"
        Me.tvwWMEntry.Nodes.AddRange(New System.Windows.Forms.TreeNode() {WMWarJobs, WMWO, WMSR, WMTasks})
        Me.tvwWMEntry.Size = New System.Drawing.Size(205, 84)
        Me.tvwWMEntry.TabIndex = 4
        '
        'tvwPREntry
        '
        Me.tvwPREntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPREntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPREntry.Location = New System.Drawing.Point(0, 0)
        Me.tvwPREntry.Name = "tvwPREntry"
        PREntTim.Name = "PREntTim"
        PREntTim.Text = "Enter Time"
        PRBatSel.Name = "PRBatSel"
        PRBatSel.Text = "Batch Selection"
        PRPrvByBatch.Name = "PRPrvByBatch"
        PRPrvByBatch.Text = "By Batch"
        PRPrvByEmp.Name = "PRPrvByEmp"
        PRPrvByEmp.Text = "By Employee"
        PRPrvByJob.Name = "PRPrvByJob"
        PRPrvByJob.Text = "By Job"
        PrPrvByGL.Name = "PrPrvByGL"
        PrPrvByGL.Text = "By G/L Account"
        PRPrvTime.Name = "PRPrvTime"
        PRPrvTime.Text = "Preview Time"
        PRDelEnt.Name = "PRDelEnt"
        PRDelEnt.Text = "Delete Entries"
        Me.tvwPREntry.Nodes.AddRange(New System.Windows.Forms.TreeNode() {PREntTim, PRBatSel, PRPrvTime, PRDelEnt})
        Me.tvwPREntry.Size = New System.Drawing.Size(205, 84)
        Me.tvwPREntry.TabIndex = 3
        '
        'tvwGLEntry
        '
        Me.tvwGLEntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwGLEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwGLEntry.Location = New System.Drawing.Point(0, 0)
        Me.tvwGLEntry.Name = "tvwGLEntry"
        GLJrnEnt.Name = "GLJrnEnt"
        GLJrnEnt.Text = "Journal Entry"
        GLCashRcp.Name = "GLCashRcp"
        GLCashRcp.Text = "Cash Receipts"
        Me.tvwGLEntry.Nodes.AddRange(New System.Windows.Forms.TreeNode() {GLJrnEnt, GLCashRcp})
        Me.tvwGLEntry.Size = New System.Drawing.Size(205, 84)
        Me.tvwGLEntry.TabIndex = 2
        '
        'tvwJCEntry
        '
        Me.tvwJCEntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwJCEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwJCEntry.Location = New System.Drawing.Point(0, 0)
        Me.tvwJCEntry.Name = "tvwJCEntry"
        JCEnterCosts.Name = "JCEnterCosts"
        JCEnterCosts.Text = "Enter Job Costs"
        JCEnterClos.Name = "JCEnterClos"
        JCEnterClos.Text = "Enter Closing Statements"
        Me.tvwJCEntry.Nodes.AddRange(New System.Windows.Forms.TreeNode() {JCEnterCosts, JCEnterClos})
        Me.tvwJCEntry.Size = New System.Drawing.Size(205, 84)
        Me.tvwJCEntry.TabIndex = 1
        '
        'tvwAPEntry
        '
        Me.tvwAPEntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwAPEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwAPEntry.Location = New System.Drawing.Point(0, 0)
        Me.tvwAPEntry.Name = "tvwAPEntry"
        APEnterPurchases.Name = "APEnterPurchases"
        APEnterPurchases.Text = "Enter Invoices/Manual Chks"
        APUnpostedInv.Name = "APUnpostedInv"
        APUnpostedInv.Text = "Void Unposted Entry"
        APVoidPosted.Name = "APVoidPosted"
        APVoidPosted.Text = "Void Posted Entry"
        APVoidrec.Name = "APVoidrec"
        APVoidrec.Text = "Void Unpaid Rec. Charge"
        APVoidInv.Name = "APVoidInv"
        APVoidInv.Text = "Void Entries"
        Me.tvwAPEntry.Nodes.AddRange(New System.Windows.Forms.TreeNode() {APEnterPurchases, APVoidInv})
        Me.tvwAPEntry.Size = New System.Drawing.Size(205, 84)
        Me.tvwAPEntry.TabIndex = 0
        '
        'uiChkWriting
        '
        Me.uiChkWriting.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uiChkWriting.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uiChkWriting.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiChkWriting.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiChkWriting.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiChkWriting.Image = CType(resources.GetObject("uiChkWriting.Image"), System.Drawing.Image)
        Me.uiChkWriting.Location = New System.Drawing.Point(0, 0)
        Me.uiChkWriting.Name = "uiChkWriting"
        Me.uiChkWriting.Size = New System.Drawing.Size(207, 109)
        Me.uiChkWriting.TabIndex = 4
        Me.uiChkWriting.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiChkWriting.TabStateStyles.SelectedFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiChkWriting.Text = "Check Writing"
        '
        'uipAPChkWriting
        '
        Me.uipAPChkWriting.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipAPChkWriting.InnerContainer = Me.uipAPChkWritingContainer
        Me.uipAPChkWriting.Location = New System.Drawing.Point(0, 23)
        Me.uipAPChkWriting.Name = "uipAPChkWriting"
        Me.uipAPChkWriting.Size = New System.Drawing.Size(207, 86)
        Me.uipAPChkWriting.TabIndex = 4
        '
        'uipAPChkWritingContainer
        '
        Me.uipAPChkWritingContainer.Controls.Add(Me.tvwAPChks)
        Me.uipAPChkWritingContainer.Location = New System.Drawing.Point(1, 1)
        Me.uipAPChkWritingContainer.Name = "uipAPChkWritingContainer"
        Me.uipAPChkWritingContainer.Size = New System.Drawing.Size(205, 84)
        Me.uipAPChkWritingContainer.TabIndex = 0
        '
        'tvwAPChks
        '
        Me.tvwAPChks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwAPChks.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwAPChks.Location = New System.Drawing.Point(0, 0)
        Me.tvwAPChks.Name = "tvwAPChks"
        APWriteChks.Name = "APWriteChks"
        APWriteChks.Text = "Write Checks"
        APQckPay.Name = "APQckPay"
        APQckPay.Text = "Quick Pay"
        APVoidChk.Name = "APVoidChk"
        APVoidChk.Text = "Void Check"
        Me.tvwAPChks.Nodes.AddRange(New System.Windows.Forms.TreeNode() {APWriteChks, APQckPay, APVoidChk})
        Me.tvwAPChks.Size = New System.Drawing.Size(205, 84)
        Me.tvwAPChks.TabIndex = 0
        '
        'uiDrawSch
        '
        Me.uiDrawSch.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uiDrawSch.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uiDrawSch.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiDrawSch.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiDrawSch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiDrawSch.Image = CType(resources.GetObject("uiDrawSch.Image"), System.Drawing.Image)
        Me.uiDrawSch.Location = New System.Drawing.Point(0, 0)
        Me.uiDrawSch.Name = "uiDrawSch"
        Me.uiDrawSch.Size = New System.Drawing.Size(207, 109)
        Me.uiDrawSch.TabIndex = 4
        Me.uiDrawSch.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiDrawSch.TabStateStyles.SelectedFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiDrawSch.Text = "Draw Schedules"
        '
        'uipJCDraw1
        '
        Me.uipJCDraw1.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipJCDraw1.InnerContainer = Me.uipJCDraw1Container
        Me.uipJCDraw1.Location = New System.Drawing.Point(0, 23)
        Me.uipJCDraw1.Name = "uipJCDraw1"
        Me.uipJCDraw1.Size = New System.Drawing.Size(207, 86)
        Me.uipJCDraw1.TabIndex = 4
        '
        'uipJCDraw1Container
        '
        Me.uipJCDraw1Container.Controls.Add(Me.tvwJCDraw)
        Me.uipJCDraw1Container.Location = New System.Drawing.Point(1, 1)
        Me.uipJCDraw1Container.Name = "uipJCDraw1Container"
        Me.uipJCDraw1Container.Size = New System.Drawing.Size(205, 84)
        Me.uipJCDraw1Container.TabIndex = 0
        '
        'tvwJCDraw
        '
        Me.tvwJCDraw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwJCDraw.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwJCDraw.Location = New System.Drawing.Point(0, 0)
        Me.tvwJCDraw.Name = "tvwJCDraw"
        JCMaintDraw.Name = "JCMaintDraw"
        JCMaintDraw.Text = "Maintain Draw Schedules"
        JCDrwTemplate.Name = "JCDrwTemplate"
        JCDrwTemplate.Text = "Draw Schedule Template"
        JCPrtDraw.Name = "JCPrtDraw"
        JCPrtDraw.Text = "Print Draw Schedule"
        JCPrtSumm.Name = "JCPrtSumm"
        JCPrtSumm.Text = "Summary Report"
        Me.tvwJCDraw.Nodes.AddRange(New System.Windows.Forms.TreeNode() {JCMaintDraw, JCDrwTemplate, JCPrtDraw, JCPrtSumm})
        Me.tvwJCDraw.Size = New System.Drawing.Size(205, 84)
        Me.tvwJCDraw.TabIndex = 0
        '
        'uiProcessing
        '
        Me.uiProcessing.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uiProcessing.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uiProcessing.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiProcessing.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiProcessing.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiProcessing.Image = CType(resources.GetObject("uiProcessing.Image"), System.Drawing.Image)
        Me.uiProcessing.Location = New System.Drawing.Point(0, 0)
        Me.uiProcessing.Name = "uiProcessing"
        Me.uiProcessing.Size = New System.Drawing.Size(207, 109)
        Me.uiProcessing.TabIndex = 4
        Me.uiProcessing.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiProcessing.TabStateStyles.SelectedFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiProcessing.Text = "Check Processing"
        '
        'uipProcessing
        '
        Me.uipProcessing.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipProcessing.InnerContainer = Me.uipProcessingContainer
        Me.uipProcessing.Location = New System.Drawing.Point(0, 23)
        Me.uipProcessing.Name = "uipProcessing"
        Me.uipProcessing.Size = New System.Drawing.Size(207, 86)
        Me.uipProcessing.TabIndex = 4
        '
        'uipProcessingContainer
        '
        Me.uipProcessingContainer.Controls.Add(Me.tvwPRProcessing)
        Me.uipProcessingContainer.Location = New System.Drawing.Point(1, 1)
        Me.uipProcessingContainer.Name = "uipProcessingContainer"
        Me.uipProcessingContainer.Size = New System.Drawing.Size(205, 84)
        Me.uipProcessingContainer.TabIndex = 0
        '
        'tvwPRProcessing
        '
        Me.tvwPRProcessing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPRProcessing.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPRProcessing.Location = New System.Drawing.Point(0, 0)
        Me.tvwPRProcessing.Name = "tvwPRProcessing"
        PRCalc.Name = "PRCalc"
        PRCalc.Text = "Calculate Checks"
        PRJournalCur.Name = "PRJournalCur"
        PRJournalCur.Text = "Journal (Current)"
        PRQckChkSum.Name = "PRQckChkSum"
        PRQckChkSum.Text = "Quick Check Summary"
        PRPrtChks.Name = "PRPrtChks"
        PRPrtChks.Text = "Print Checks"
        Me.tvwPRProcessing.Nodes.AddRange(New System.Windows.Forms.TreeNode() {PRCalc, PRJournalCur, PRQckChkSum, PRPrtChks})
        Me.tvwPRProcessing.Size = New System.Drawing.Size(205, 84)
        Me.tvwPRProcessing.TabIndex = 0
        '
        'uiNavReports
        '
        Me.uiNavReports.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uiNavReports.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uiNavReports.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavReports.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiNavReports.Icon = CType(resources.GetObject("uiNavReports.Icon"), System.Drawing.Icon)
        Me.uiNavReports.Location = New System.Drawing.Point(0, 0)
        Me.uiNavReports.Name = "uiNavReports"
        Me.uiNavReports.Size = New System.Drawing.Size(207, 109)
        Me.uiNavReports.TabIndex = 4
        Me.uiNavReports.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavReports.TabStateStyles.SelectedFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavReports.Text = "Reports"
        '
        'uipReporting
        '
        Me.uipReporting.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uipReporting.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipReporting.Icon = CType(resources.GetObject("uipReporting.Icon"), System.Drawing.Icon)
        Me.uipReporting.InnerContainer = Me.uipReportingContainer
        Me.uipReporting.Location = New System.Drawing.Point(0, 23)
        Me.uipReporting.Name = "uipReporting"
        Me.uipReporting.Size = New System.Drawing.Size(207, 41)
        Me.uipReporting.TabIndex = 4
        Me.uipReporting.Text = "Reports"
        '
        'uipReportingContainer
        '
        Me.uipReportingContainer.Controls.Add(Me.tvwARReports)
        Me.uipReportingContainer.Controls.Add(Me.tvwPOReports)
        Me.uipReportingContainer.Controls.Add(Me.tvwWMReports)
        Me.uipReportingContainer.Controls.Add(Me.tvwPRReports)
        Me.uipReportingContainer.Controls.Add(Me.tvwJCReports)
        Me.uipReportingContainer.Controls.Add(Me.tvwAPReports)
        Me.uipReportingContainer.Controls.Add(Me.tvwGLReports)
        Me.uipReportingContainer.Location = New System.Drawing.Point(1, 1)
        Me.uipReportingContainer.Name = "uipReportingContainer"
        Me.uipReportingContainer.Size = New System.Drawing.Size(205, 39)
        Me.uipReportingContainer.TabIndex = 0
        '
        'tvwARReports
        '
        Me.tvwARReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwARReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwARReports.Location = New System.Drawing.Point(0, 0)
        Me.tvwARReports.Name = "tvwARReports"
        AROpnItmAg.Name = "AROpnItmAg"
        AROpnItmAg.Text = "Open Item Aging"
        ARCustList.Name = "ARCustList"
        ARCustList.Text = "Customer Lists"
        ARCustAct.Name = "ARCustAct"
        ARCustAct.Text = "Customer Activity"
        ARInvReg.Name = "ARInvReg"
        ARInvReg.Text = "Invoice Register"
        ARHstByJob.Name = "ARHstByJob"
        ARHstByJob.Text = "Billing History by Job"
        ARPmtHist.Name = "ARPmtHist"
        ARPmtHist.Text = "Payment History"
        ARSlsTax.Name = "ARSlsTax"
        ARSlsTax.Text = "Sales Tax by County"
        Me.tvwARReports.Nodes.AddRange(New System.Windows.Forms.TreeNode() {AROpnItmAg, ARCustList, ARCustAct, ARInvReg, ARHstByJob, ARPmtHist, ARSlsTax})
        Me.tvwARReports.Size = New System.Drawing.Size(205, 39)
        Me.tvwARReports.TabIndex = 6
        '
        'tvwPOReports
        '
        Me.tvwPOReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPOReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPOReports.Location = New System.Drawing.Point(0, 0)
        Me.tvwPOReports.Name = "tvwPOReports"
        POOpnPO.Name = "POOpnPO"
        POOpnPO.Text = "Open PO Report"
        POReg.Name = "POReg"
        POReg.Text = "PO Register"
        POQuote.Name = "POQuote"
        POQuote.Text = "Quote Request"
        POBillToDate.Name = "POBillToDate"
        POBillToDate.Text = "Billed-to-Date"
        POVar.Name = "POVar"
        POVar.Text = "Variance"
        POSch.Name = "POSch"
        POSch.Text = "Schedule"
        POEst.Name = "POEst"
        POEst.Text = "Estimate"
        POPriceBook.Name = "POPriceBook"
        POPriceBook.Text = "Price Book"
        Me.tvwPOReports.Nodes.AddRange(New System.Windows.Forms.TreeNode() {POOpnPO, POReg, POQuote, POBillToDate, POVar, POSch, POEst, POPriceBook})
        Me.tvwPOReports.Size = New System.Drawing.Size(205, 39)
        Me.tvwPOReports.TabIndex = 5
        '
        'tvwWMReports
        '
        Me.tvwWMReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwWMReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwWMReports.Location = New System.Drawing.Point(0, 0)
        Me.tvwWMReports.Name = "tvwWMReports"
        WMJobs.Name = "WMJobs"
        WMJobs.Text = "Warranty Jobs"
        WMCatg.Name = "WMCatg"
        WMCatg.Text = "Categories List"
        WMChgBack.Name = "WMChgBack"
        WMChgBack.Text = "Charge Backs"
        WMWO2.Name = "WMWO"
        WMWO2.Text = "Work Order"
        WMWOSum.Name = "WMWOSum"
        WMWOSum.Text = "Work Order Summary"
        WMWODet.Name = "WMWODet"
        WMWODet.Text = "Work Order Detail"
        WMWOByJob.Name = "WMWOByJob"
        WMWOByJob.Text = "Work Orders by Job"
        WMWOByVen.Name = "WMWOByVen"
        WMWOByVen.Text = "Works Orders by Vendor"
        WMWORpts.Name = "WMWORpts"
        WMWORpts.Text = "Work Orders"
        WMPIWrkSheet.Name = "WMPIWrkSheet"
        WMPIWrkSheet.Text = "Worksheet"
        WMPIOpnItmByContact.Name = "WMPIOpnItmByContact"
        WMPIOpnItmByContact.Text = "Open Items by Contact"
        WMPIOpnItmByJob.Name = "WMPIOpnItmByJob"
        WMPIOpnItmByJob.Text = "Open Items by Job"
        WMPICustSumByContact.Name = "WMPICustSumByContact"
        WMPICustSumByContact.Text = "Customer Summ. by Contact"
        WMPICustSumByJob.Name = "WMPICustSumByJob"
        WMPICustSumByJob.Text = "Customer Summ. by Job"
        WMPICustDet.Name = "WMPICustDet"
        WMPICustDet.Text = "Customer Detail"
        WMPISubVenSum.Name = "WMPISubVenSum"
        WMPISubVenSum.Text = "Sub/Vendor Summary"
        WMPISubVenDet.Name = "WMPISubVenDet"
        WMPISubVenDet.Text = "Sub/Vendor Detail"
        WMPIItmByCust.Name = "WMPIItmByCust"
        WMPIItmByCust.Text = "Items by Customer"
        WMPIItmByDate.Name = "WMPIItmByDate"
        WMPIItmByDate.Text = "Items by Date"
        WMPISch.Name = "WMPISch"
        WMPISch.Text = "Schedule"
        WMPIVenAnal.Name = "WMPIVenAnal"
        WMPIVenAnal.Text = "Vendor Analysis"
        WMPIItmByCat.Name = "WMPIItmByCat"
        WMPIItmByCat.Text = "Items by Category"
        WMSRRpts.Name = "WMSRRpts"
        WMSRRpts.Text = "Service Requests"
        WMTaskRpts.Name = "WMTaskRpts"
        WMTaskRpts.Text = "Tasks"
        Me.tvwWMReports.Nodes.AddRange(New System.Windows.Forms.TreeNode() {WMJobs, WMCatg, WMChgBack, WMWORpts, WMSRRpts, WMTaskRpts})
        Me.tvwWMReports.Size = New System.Drawing.Size(205, 39)
        Me.tvwWMReports.TabIndex = 4
        '
        'tvwPRReports
        '
        Me.tvwPRReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPRReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPRReports.Location = New System.Drawing.Point(0, 0)
        Me.tvwPRReports.Name = "tvwPRReports"
        PRJournal.Name = "PRJournal"
        PRJournal.Text = "Payroll Journal"
        PRLabByEmp.Name = "PRLabByEmp"
        PRLabByEmp.Text = "By Employee"
        PRLabByJob.Name = "PRLabByJob"
        PRLabByJob.Text = "By Job"
        PRLabByGL.Name = "PRLabByGL"
        PRLabByGL.Text = "By G/L Account"
        PRLabPhase.Name = "PRLabPhase"
        PRLabPhase.Text = "By Cost Phase"
        PRLabWC.Name = "PRLabWC"
        PRLabWC.Text = "By WC Code"
        PRLabor.Name = "PRLabor"
        PRLabor.Text = "Labor Distribution"
        PRChkRegByChkNo.Name = "PRChkRegByChkNo"
        PRChkRegByChkNo.Text = "By Check Number"
        PRChkRegByDate.Name = "PRChkRegByDate"
        PRChkRegByDate.Text = "By Date"
        PRChkRegByEmp.Name = "PRChkRegByEmp"
        PRChkRegByEmp.Text = "By Employee"
        PRChkReg.Name = "PRChkReg"
        PRChkReg.Text = "Check Register"
        PREmpPhone.Name = "PREmpPhone"
        PREmpPhone.Text = "Phone Numbers"
        PREmpAddr.Name = "PREmpAddr"
        PREmpAddr.Text = "Address List"
        PREmpDed.Name = "PREmpDed"
        PREmpDed.Text = "Deductions"
        PREmpSick.Name = "PREmpSick"
        PREmpSick.Text = "Sick, Vacation, Holiday"
        PREmpMast.Name = "PREmpMast"
        PREmpMast.Text = "Master List"
        PREmpQuick.Name = "PREmpQuick"
        PREmpQuick.Text = "Quick List"
        PREmp.Name = "PREmp"
        PREmp.Text = "Employee"
        Me.tvwPRReports.Nodes.AddRange(New System.Windows.Forms.TreeNode() {PRJournal, PRLabor, PRChkReg, PREmp})
        Me.tvwPRReports.Size = New System.Drawing.Size(205, 39)
        Me.tvwPRReports.TabIndex = 3
        '
        'tvwJCReports
        '
        Me.tvwJCReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwJCReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwJCReports.Location = New System.Drawing.Point(0, 0)
        Me.tvwJCReports.Name = "tvwJCReports"
        JCSumActual.Name = "JCSumActual"
        JCSumActual.Text = "Actual Costs"
        JCSumMarkup.Name = "JCSumMarkup"
        JCSumMarkup.Text = "Markup Costs"
        JCSumBillings.Name = "JCSumBillings"
        JCSumBillings.Text = "Billings vs Cost-to-Date"
        JCSumPercent.Name = "JCSumPercent"
        JCSumPercent.Text = "Percentage Complete"
        JCSumDP.Name = "JCSumDP"
        JCSumDP.Text = "Draw and Profit"
        JCSumLoanDraw.Name = "JCSumLoanDraw"
        JCSumLoanDraw.Text = "Loan Draw Status"
        JCSumDrawEquity.Name = "JCSumDrawEquity"
        JCSumDrawEquity.Text = "Draw Equity"
        JCSumProfile.Name = "JCSumProfile"
        JCSumProfile.Text = "Job Cost Profile"
        JCSumJobByProj.Name = "JCSumJobByProj"
        JCSumJobByProj.Text = "By Project"
        JCSumJobByJob.Name = "JCSumJobByJob"
        JCSumJobByJob.Text = "By Job Number"
        JCSumJobByLot.Name = "JCSumJobByLot"
        JCSumJobByLot.Text = "By Lot Number"
        JCSumJobList.Name = "JCSumJobList"
        JCSumJobList.Text = "Job List"
        JCSumCO.Name = "JCSumCO"
        JCSumCO.Text = "Job Change Orders"
        JCSumByType.Name = "JCSumByType"
        JCSumByType.Text = "Job Cost By Type"
        JCSumAddList.Name = "JCSumAddList"
        JCSumAddList.Text = "Address Listing"
        JCSumJobRecap.Name = "JCSumJobRecap"
        JCSumJobRecap.Text = "Job Recap"
        JCSummary.Name = "JCSummary"
        JCSummary.Text = "Summary"
        JCPhase.Name = "JCPhase"
        JCPhase.Text = "Job Cost by Phase"
        JCPhDollars.Name = "JCPhDollars"
        JCPhDollars.Text = "Dollars Only"
        JCPHDollarsUnits.Name = "JCPHDollarsUnits"
        JCPHDollarsUnits.Text = "Dollars and Units"
        JCPHByType.Name = "JCPHByType"
        JCPHByType.Text = "By Type Cost"
        JCPHMat.Name = "JCPHMat"
        JCPHMat.Text = "Materials "
        JCPHSubs.Name = "JCPHSubs"
        JCPHSubs.Text = "Subcontractors"
        JCPHLabor.Name = "JCPHLabor"
        JCPHLabor.Text = "Labor"
        JCPHEquip.Name = "JCPHEquip"
        JCPHEquip.Text = "Equipment"
        JCPHProjWrk.Name = "JCPHProjWrk"
        JCPHProjWrk.Text = "Projected Final Cost Worksheet"
        JCPHProjSum.Name = "JCPHProjSum"
        JCPHProjSum.Text = "Projected Final Cost Summary"
        JCPHCostToCompl.Name = "JCPHCostToCompl"
        JCPHCostToCompl.Text = "Cost to Complete Inspection"
        JCPHCompl.Name = "JCPHCompl"
        JCPHCompl.Text = "Completed Phases"
        JCPHSq.Name = "JCPHSq"
        JCPHSq.Text = "Costs by Square Ft"
        JCPHComp.Name = "JCPHComp"
        JCPHComp.Text = "Comparison"
        JCPHEstWrk.Name = "JCPHEstWrk"
        JCPHEstWrk.Text = "Estimate Worksheet"
        JCPHOver.Name = "JCPHOver"
        JCPHOver.Text = "Over Estimate"
        JCPHUnder.Name = "JCPHUnder"
        JCPHUnder.Text = "Under Estimate"
        JCPHProjFinAbs.Name = "JCPHProjFinAbs"
        JCPHProjFinAbs.Text = "Projected Final - Absolute"
        JCPhase2.Name = "JCPhase"
        JCPhase2.Text = "Job Cost by Phase"
        JCJTDDetail.Name = "JCJTDDetail"
        JCJTDDetail.Text = "All Cost Items Detail"
        JCJTDSummary.Name = "JCJTDSummary"
        JCJTDSummary.Text = "All Cost Items Summary"
        JCJTDSumByDateDet.Name = "JCJTDSumByDateDet"
        JCJTDSumByDateDet.Text = "Summary by Date Detail"
        JCJTDSumByJob.Name = "JCJTDSumByJob"
        JCJTDSumByJob.Text = "Summary by Date by Job"
        JCJTDVenAudDet.Name = "JCJTDVenAudDet"
        JCJTDVenAudDet.Text = "Vendor Audit Detail"
        JCJTDVenAudSum.Name = "JCJTDVenAudSum"
        JCJTDVenAudSum.Text = "Vendor Audit Summary"
        MonthlyJC.Name = "MonthlyJC"
        MonthlyJC.Text = "Monthly Report"
        JCDetail.Name = "JCDetail"
        JCDetail.Text = "JTD Detail"
        JCPlanSummary.Name = "JCPlanSummary"
        JCPlanSummary.Text = "Summary by Plan"
        JCPlanYTD.Name = "JCPlanYTD"
        JCPlanYTD.Text = "By Plan - YTD"
        JCPlan.Name = "JCPlan"
        JCPlan.Text = "By Plan"
        GPProj.Name = "GPProj"
        GPProj.Text = "Gross Profit by Project"
        CloseStats.Name = "CloseStats"
        CloseStats.Text = "Closing Statistics"
        CloseStatPlan.Name = "CloseStatPlan"
        CloseStatPlan.Text = "Closing Stats by Plan"
        CloseSch.Name = "CloseSch"
        CloseSch.Text = "Closing Schedule"
        SaleTrends.Name = "SaleTrends"
        SaleTrends.Text = "Sales Trends"
        InvStat.Name = "InvStat"
        InvStat.Text = "Inventory Status"
        InvEquity.Name = "InvEquity"
        InvEquity.Text = "Inventory Equity"
        SalesGross.Name = "SalesGross"
        SalesGross.Text = "Sales and Gross Profit"
        Me.tvwJCReports.Nodes.AddRange(New System.Windows.Forms.TreeNode() {JCSummary, JCPhase2, JCDetail, JCPlan, SalesGross})
        Me.tvwJCReports.Size = New System.Drawing.Size(205, 39)
        Me.tvwJCReports.TabIndex = 1
        '
        'tvwAPReports
        '
        Me.tvwAPReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwAPReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwAPReports.Location = New System.Drawing.Point(0, 0)
        Me.tvwAPReports.Name = "tvwAPReports"
        APOpenAging.Name = "APOpenAging"
        APOpenAging.Text = "Open Item Aging"
        APChkReg.Name = "APChkReg"
        APChkReg.Text = "Check Register"
        APVendorLists.Name = "APVendorLists"
        APVendorLists.Text = "Vendor Lists"
        APWCIns.Name = "APWCIns"
        APWCIns.Text = "Worker's Comp Insurance"
        APWCStatus.Name = "APWCStatus"
        APWCStatus.Text = "Worker's Comp Status"
        APGLIns.Name = "APGLIns"
        APGLIns.Text = "General Liability Insurance"
        APGLStatus.Name = "APGLStatus"
        APGLStatus.Text = "General Liability Status"
        APSubPmt.Name = "APSubPmt"
        APSubPmt.Text = "Sub. Payment Summary"
        APCashFlow.Name = "APCashFlow"
        APCashFlow.Text = "Cash Flow Forecast"
        AP1099.Name = "AP1099"
        AP1099.Text = "1099 Processing"
        Me.tvwAPReports.Nodes.AddRange(New System.Windows.Forms.TreeNode() {APOpenAging, APChkReg, APVendorLists, APWCIns, APWCStatus, APGLIns, APGLStatus, APSubPmt, APCashFlow, AP1099})
        Me.tvwAPReports.Size = New System.Drawing.Size(205, 39)
        Me.tvwAPReports.TabIndex = 0
        '
        'tvwGLReports
        '
        Me.tvwGLReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwGLReports.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwGLReports.Location = New System.Drawing.Point(0, 0)
        Me.tvwGLReports.Name = "tvwGLReports"
        GLFinStmts.Name = "GLFinStmts"
        GLFinStmts.Text = "Financial Statements"
        GeneralLedger.Name = "GeneralLedger"
        GeneralLedger.Text = "General Ledger"
        GLTrlBal.Name = "GLTrlBal"
        GLTrlBal.Text = "Trial Balance"
        GLAcctBal.Name = "GLAcctBal"
        GLAcctBal.Text = "Account Balance Inquiry"
        GLJrnLists.Name = "GLJrnLists"
        GLJrnLists.Text = "Journal List"
        GLChart2.Name = "GLChart"
        GLChart2.Text = "Chart of Accounts List"
        GLTrialBalWk.Name = "GLTrialBalWk"
        GLTrialBalWk.Text = "Trial Balance Worksheet"
        Me.tvwGLReports.Nodes.AddRange(New System.Windows.Forms.TreeNode() {GLFinStmts, GeneralLedger, GLTrlBal, GLAcctBal, GLJrnLists, GLChart2, GLTrialBalWk})
        Me.tvwGLReports.Size = New System.Drawing.Size(205, 39)
        Me.tvwGLReports.TabIndex = 2
        '
        'uipReporting2
        '
        Me.uipReporting2.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uipReporting2.InnerContainer = Me.uipReporting2Container
        Me.uipReporting2.Location = New System.Drawing.Point(0, 68)
        Me.uipReporting2.Name = "uipReporting2"
        Me.uipReporting2.Size = New System.Drawing.Size(207, 41)
        Me.uipReporting2.TabIndex = 4
        Me.uipReporting2.Text = "Output Options"
        '
        'uipReporting2Container
        '
        Me.uipReporting2Container.BackColor = System.Drawing.SystemColors.Control
        Me.uipReporting2Container.Controls.Add(Me.pnlOutputOptions)
        Me.uipReporting2Container.Location = New System.Drawing.Point(1, 23)
        Me.uipReporting2Container.Name = "uipReporting2Container"
        Me.uipReporting2Container.Size = New System.Drawing.Size(205, 17)
        Me.uipReporting2Container.TabIndex = 0
        '
        'pnlOutputOptions
        '
        Me.pnlOutputOptions.BackColor = System.Drawing.Color.White
        Me.pnlOutputOptions.Controls.Add(Me.picHTML)
        Me.pnlOutputOptions.Controls.Add(Me.btnMSWord)
        Me.pnlOutputOptions.Controls.Add(Me.btnPrint)
        Me.pnlOutputOptions.Controls.Add(Me.picPDF)
        Me.pnlOutputOptions.Controls.Add(Me.btnMSExcel)
        Me.pnlOutputOptions.Controls.Add(Me.btnPreview)
        Me.pnlOutputOptions.Controls.Add(Me.picPreview)
        Me.pnlOutputOptions.Controls.Add(Me.btnPDF)
        Me.pnlOutputOptions.Controls.Add(Me.picMSWord)
        Me.pnlOutputOptions.Controls.Add(Me.btnHTML)
        Me.pnlOutputOptions.Controls.Add(Me.picMSExcel)
        Me.pnlOutputOptions.Controls.Add(Me.picPrint)
        Me.pnlOutputOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutputOptions.Location = New System.Drawing.Point(0, 0)
        Me.pnlOutputOptions.Name = "pnlOutputOptions"
        Me.pnlOutputOptions.Size = New System.Drawing.Size(205, 17)
        Me.pnlOutputOptions.TabIndex = 0
        '
        'picHTML
        '
        Me.picHTML.Image = CType(resources.GetObject("picHTML.Image"), System.Drawing.Image)
        Me.picHTML.Location = New System.Drawing.Point(105, 78)
        Me.picHTML.Name = "picHTML"
        Me.picHTML.Size = New System.Drawing.Size(20, 22)
        Me.picHTML.TabIndex = 20
        Me.picHTML.TabStop = False
        '
        'btnMSWord
        '
        Me.btnMSWord.AutoSize = True
        Me.btnMSWord.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMSWord.Location = New System.Drawing.Point(128, 19)
        Me.btnMSWord.Name = "btnMSWord"
        Me.btnMSWord.Size = New System.Drawing.Size(74, 19)
        Me.btnMSWord.TabIndex = 12
        Me.btnMSWord.TabStop = True
        Me.btnMSWord.Text = "MS Word"
        Me.btnMSWord.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(31, 47)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(50, 19)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.TabStop = True
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'picPDF
        '
        Me.picPDF.Image = CType(resources.GetObject("picPDF.Image"), System.Drawing.Image)
        Me.picPDF.Location = New System.Drawing.Point(8, 75)
        Me.picPDF.Name = "picPDF"
        Me.picPDF.Size = New System.Drawing.Size(20, 22)
        Me.picPDF.TabIndex = 17
        Me.picPDF.TabStop = False
        '
        'btnMSExcel
        '
        Me.btnMSExcel.AutoSize = True
        Me.btnMSExcel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMSExcel.Location = New System.Drawing.Point(128, 48)
        Me.btnMSExcel.Name = "btnMSExcel"
        Me.btnMSExcel.Size = New System.Drawing.Size(74, 19)
        Me.btnMSExcel.TabIndex = 13
        Me.btnMSExcel.TabStop = True
        Me.btnMSExcel.Text = "MS Excel"
        Me.btnMSExcel.UseVisualStyleBackColor = True
        '
        'btnPreview
        '
        Me.btnPreview.AutoSize = True
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.Location = New System.Drawing.Point(31, 19)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(68, 19)
        Me.btnPreview.TabIndex = 10
        Me.btnPreview.TabStop = True
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'picPreview
        '
        Me.picPreview.Image = CType(resources.GetObject("picPreview.Image"), System.Drawing.Image)
        Me.picPreview.Location = New System.Drawing.Point(8, 19)
        Me.picPreview.Name = "picPreview"
        Me.picPreview.Size = New System.Drawing.Size(20, 22)
        Me.picPreview.TabIndex = 15
        Me.picPreview.TabStop = False
        '
        'btnPDF
        '
        Me.btnPDF.AutoSize = True
        Me.btnPDF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPDF.Location = New System.Drawing.Point(31, 75)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(49, 19)
        Me.btnPDF.TabIndex = 11
        Me.btnPDF.TabStop = True
        Me.btnPDF.Text = "PDF"
        Me.btnPDF.UseVisualStyleBackColor = True
        '
        'picMSWord
        '
        Me.picMSWord.Image = CType(resources.GetObject("picMSWord.Image"), System.Drawing.Image)
        Me.picMSWord.Location = New System.Drawing.Point(105, 19)
        Me.picMSWord.Name = "picMSWord"
        Me.picMSWord.Size = New System.Drawing.Size(20, 22)
        Me.picMSWord.TabIndex = 18
        Me.picMSWord.TabStop = False
        '
        'btnHTML
        '
        Me.btnHTML.AutoSize = True
        Me.btnHTML.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHTML.Location = New System.Drawing.Point(128, 77)
        Me.btnHTML.Name = "btnHTML"
        Me.btnHTML.Size = New System.Drawing.Size(57, 19)
        Me.btnHTML.TabIndex = 14
        Me.btnHTML.TabStop = True
        Me.btnHTML.Text = "HTML"
        Me.btnHTML.UseVisualStyleBackColor = True
        '
        'picMSExcel
        '
        Me.picMSExcel.Image = CType(resources.GetObject("picMSExcel.Image"), System.Drawing.Image)
        Me.picMSExcel.Location = New System.Drawing.Point(105, 48)
        Me.picMSExcel.Name = "picMSExcel"
        Me.picMSExcel.Size = New System.Drawing.Size(20, 22)
        Me.picMSExcel.TabIndex = 19
        Me.picMSExcel.TabStop = False
        '
        'picPrint
        '
        Me.picPrint.Image = CType(resources.GetObject("picPrint.Image"), System.Drawing.Image)
        Me.picPrint.Location = New System.Drawing.Point(8, 47)
        Me.picPrint.Name = "picPrint"
        Me.picPrint.Size = New System.Drawing.Size(20, 22)
        Me.picPrint.TabIndex = 16
        Me.picPrint.TabStop = False
        '
        'uiNavMaintenance
        '
        Me.uiNavMaintenance.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uiNavMaintenance.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uiNavMaintenance.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavMaintenance.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiNavMaintenance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiNavMaintenance.Image = CType(resources.GetObject("uiNavMaintenance.Image"), System.Drawing.Image)
        Me.uiNavMaintenance.Location = New System.Drawing.Point(0, 0)
        Me.uiNavMaintenance.Name = "uiNavMaintenance"
        Me.uiNavMaintenance.Size = New System.Drawing.Size(207, 109)
        Me.uiNavMaintenance.TabIndex = 4
        Me.uiNavMaintenance.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavMaintenance.TabStateStyles.SelectedFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavMaintenance.Text = "Maintenance"
        '
        'uipAPMaint1
        '
        Me.uipAPMaint1.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipAPMaint1.InnerContainer = Me.uipAPMaint1Container
        Me.uipAPMaint1.Location = New System.Drawing.Point(0, 23)
        Me.uipAPMaint1.Name = "uipAPMaint1"
        Me.uipAPMaint1.Size = New System.Drawing.Size(207, 86)
        Me.uipAPMaint1.TabIndex = 4
        '
        'uipAPMaint1Container
        '
        Me.uipAPMaint1Container.Controls.Add(Me.tvwARMaint)
        Me.uipAPMaint1Container.Controls.Add(Me.tvwPRMaint)
        Me.uipAPMaint1Container.Controls.Add(Me.tvwWMMaint)
        Me.uipAPMaint1Container.Controls.Add(Me.tvwPOMaint)
        Me.uipAPMaint1Container.Controls.Add(Me.tvwAPMaint)
        Me.uipAPMaint1Container.Controls.Add(Me.tvwGLMaint)
        Me.uipAPMaint1Container.Controls.Add(Me.tvwJCMaint)
        Me.uipAPMaint1Container.Location = New System.Drawing.Point(1, 1)
        Me.uipAPMaint1Container.Name = "uipAPMaint1Container"
        Me.uipAPMaint1Container.Size = New System.Drawing.Size(205, 84)
        Me.uipAPMaint1Container.TabIndex = 0
        '
        'tvwARMaint
        '
        Me.tvwARMaint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwARMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwARMaint.Location = New System.Drawing.Point(0, 0)
        Me.tvwARMaint.Name = "tvwARMaint"
        ARCus2.Name = "ARCus"
        ARCus2.Text = "Customers"
        ARPmtTrm.Name = "ARPmtTrm"
        ARPmtTrm.Text = "Payment Terms"
        ARBilCat.Name = "ARBilCat"
        ARBilCat.Text = "Categories"
        ARState.Name = "ARState"
        ARState.Text = "State Table"
        ARCnty.Name = "ARCnty"
        ARCnty.Text = "County Table"
        Me.tvwARMaint.Nodes.AddRange(New System.Windows.Forms.TreeNode() {ARCus2, ARPmtTrm, ARBilCat, ARState, ARCnty})
        Me.tvwARMaint.Size = New System.Drawing.Size(205, 84)
        Me.tvwARMaint.TabIndex = 6
        '
        'tvwPRMaint
        '
        Me.tvwPRMaint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPRMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPRMaint.Location = New System.Drawing.Point(0, 0)
        Me.tvwPRMaint.Name = "tvwPRMaint"
        PRComp.Name = "PRComp"
        PRComp.Text = "Company"
        PRDept.Name = "PRDept"
        PRDept.Text = "Departments"
        PRWrkComp.Name = "PRWrkComp"
        PRWrkComp.Text = "Worker's Comp"
        PREmp2.Name = "PREmp"
        PREmp2.Text = "Employee"
        PRTaxFed.Name = "PRTaxFed"
        PRTaxFed.Text = "Federal"
        PRTaxSt.Name = "PRTaxSt"
        PRTaxSt.Text = "State"
        PRTaxLocal.Name = "PRTaxLocal"
        PRTaxLocal.Text = "Local"
        PRTax.Name = "PRTax"
        PRTax.Text = "Tax Tables"
        Me.tvwPRMaint.Nodes.AddRange(New System.Windows.Forms.TreeNode() {PRComp, PRDept, PRWrkComp, PREmp2, PRTax})
        Me.tvwPRMaint.Size = New System.Drawing.Size(205, 84)
        Me.tvwPRMaint.TabIndex = 3
        '
        'tvwWMMaint
        '
        Me.tvwWMMaint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwWMMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwWMMaint.Location = New System.Drawing.Point(0, 0)
        Me.tvwWMMaint.Name = "tvwWMMaint"
        WMProj.Name = "WMProj"
        WMProj.Text = "Projects"
        WMJobs2.Name = "WMJobs"
        WMJobs2.Text = "Jobs"
        WMVen.Name = "WMVen"
        WMVen.Text = "Vendors"
        WMCatg2.Name = "WMCatg"
        WMCatg2.Text = "Categories"
        Me.tvwWMMaint.Nodes.AddRange(New System.Windows.Forms.TreeNode() {WMProj, WMJobs2, WMVen, WMCatg2})
        Me.tvwWMMaint.Size = New System.Drawing.Size(205, 84)
        Me.tvwWMMaint.TabIndex = 4
        '
        'tvwPOMaint
        '
        Me.tvwPOMaint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPOMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPOMaint.Location = New System.Drawing.Point(0, 0)
        Me.tvwPOMaint.Name = "tvwPOMaint"
        POVen.Name = "POVen"
        POVen.Text = "Vendors"
        POPriBk.Name = "POPriBk"
        POPriBk.Text = "Price Book"
        POCatg.Name = "POCatg"
        POCatg.Text = "Category"
        POTrm.Name = "POTrm"
        POTrm.Text = "Terms"
        POUOM.Name = "POUOM"
        POUOM.Text = "Unit of Measure"
        POShipVia.Name = "POShipVia"
        POShipVia.Text = "Ship Via"
        POShipIns.Name = "POShipIns"
        POShipIns.Text = "Shipping Instructions"
        POMfgPart.Name = "POMfgPart"
        POMfgPart.Text = "Mfg Part Numbers"
        Me.tvwPOMaint.Nodes.AddRange(New System.Windows.Forms.TreeNode() {POVen, POPriBk, POCatg, POTrm, POUOM, POShipVia, POShipIns, POMfgPart})
        Me.tvwPOMaint.Size = New System.Drawing.Size(205, 84)
        Me.tvwPOMaint.TabIndex = 5
        '
        'tvwAPMaint
        '
        Me.tvwAPMaint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwAPMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwAPMaint.Location = New System.Drawing.Point(0, 0)
        Me.tvwAPMaint.Name = "tvwAPMaint"
        APVen.Name = "APVen"
        APVen.Text = "Vendors"
        APTerms.Name = "APTerms"
        APTerms.Text = "Terms"
        APWrkCompCls.Name = "APWrkCompCls"
        APWrkCompCls.Text = "Worker's Comp Classes"
        APRecChgs.Name = "APRecChgs"
        APRecChgs.Text = "Recurring Charges"
        Me.tvwAPMaint.Nodes.AddRange(New System.Windows.Forms.TreeNode() {APVen, APTerms, APWrkCompCls, APRecChgs})
        Me.tvwAPMaint.Size = New System.Drawing.Size(205, 84)
        Me.tvwAPMaint.TabIndex = 0
        '
        'tvwGLMaint
        '
        Me.tvwGLMaint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwGLMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwGLMaint.Location = New System.Drawing.Point(0, 0)
        Me.tvwGLMaint.Name = "tvwGLMaint"
        GLChart.Name = "GLChart"
        GLChart.Text = "Chart of Accounts"
        GLSource.Name = "GLSource"
        GLSource.Text = "Source Description"
        GLDept.Name = "GLDept"
        GLDept.Text = "Departments"
        Me.tvwGLMaint.Nodes.AddRange(New System.Windows.Forms.TreeNode() {GLChart, GLSource, GLDept})
        Me.tvwGLMaint.Size = New System.Drawing.Size(205, 84)
        Me.tvwGLMaint.TabIndex = 2
        '
        'tvwJCMaint
        '
        Me.tvwJCMaint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwJCMaint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwJCMaint.Location = New System.Drawing.Point(0, 0)
        Me.tvwJCMaint.Name = "tvwJCMaint"
        JCProj.Name = "JCProj"
        JCProj.Text = "Projects"
        JCJobs.Name = "JCJobs"
        JCJobs.Text = "Jobs"
        JCJobPhase.Name = "JCJobPhase"
        JCJobPhase.Text = "Job Cost Phases (All Jobs)"
        JCEntEst.Name = "JCEntEst"
        JCEntEst.Text = "Enter Estimates"
        JCLoadEst.Name = "JCLoadEst"
        JCLoadEst.Text = "Load Estimates"
        JCPhaDict.Name = "JCPhaDict"
        JCPhaDict.Text = "Cost Phase Dictionary"
        JCState.Name = "JCState"
        JCState.Text = "State Table"
        JCCounty.Name = "JCCounty"
        JCCounty.Text = "County Table"
        JCLender.Name = "JCLender"
        JCLender.Text = "Lenders"
        Me.tvwJCMaint.Nodes.AddRange(New System.Windows.Forms.TreeNode() {JCProj, JCJobs, JCJobPhase, JCEntEst, JCLoadEst, JCPhaDict, JCState, JCCounty, JCLender})
        Me.tvwJCMaint.Size = New System.Drawing.Size(205, 84)
        Me.tvwJCMaint.TabIndex = 1
        '
        'uiNavUtilities
        '
        Me.uiNavUtilities.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Text
        Me.uiNavUtilities.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.Text
        Me.uiNavUtilities.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavUtilities.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uiNavUtilities.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uiNavUtilities.Image = CType(resources.GetObject("uiNavUtilities.Image"), System.Drawing.Image)
        Me.uiNavUtilities.Location = New System.Drawing.Point(0, 0)
        Me.uiNavUtilities.Name = "uiNavUtilities"
        Me.uiNavUtilities.Size = New System.Drawing.Size(207, 109)
        Me.uiNavUtilities.TabIndex = 4
        Me.uiNavUtilities.TabStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavUtilities.TabStateStyles.SelectedFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiNavUtilities.Text = "Utilities"
        '
        'uipUtilities
        '
        Me.uipUtilities.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipUtilities.InnerContainer = Me.uipReportsContainer
        Me.uipUtilities.Location = New System.Drawing.Point(0, 23)
        Me.uipUtilities.Name = "uipUtilities"
        Me.uipUtilities.Size = New System.Drawing.Size(207, 86)
        Me.uipUtilities.TabIndex = 4
        '
        'uipReportsContainer
        '
        Me.uipReportsContainer.Controls.Add(Me.tvwARUtil)
        Me.uipReportsContainer.Controls.Add(Me.tvwPOUtil)
        Me.uipReportsContainer.Controls.Add(Me.tvwPRUtil)
        Me.uipReportsContainer.Controls.Add(Me.tvwJCUtil)
        Me.uipReportsContainer.Controls.Add(Me.tvwAPUtil)
        Me.uipReportsContainer.Controls.Add(Me.tvwGLUtil)
        Me.uipReportsContainer.Location = New System.Drawing.Point(1, 1)
        Me.uipReportsContainer.Name = "uipReportsContainer"
        Me.uipReportsContainer.Size = New System.Drawing.Size(205, 84)
        Me.uipReportsContainer.TabIndex = 0
        '
        'tvwARUtil
        '
        Me.tvwARUtil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwARUtil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwARUtil.Location = New System.Drawing.Point(0, 0)
        Me.tvwARUtil.Name = "tvwARUtil"
        ClearCategoryBalances.Name = "ClearCategoryBalances"
        ClearCategoryBalances.Text = "Clear Category Balances"
        Me.tvwARUtil.Nodes.AddRange(New System.Windows.Forms.TreeNode() {ClearCategoryBalances})
        Me.tvwARUtil.Size = New System.Drawing.Size(205, 84)
        Me.tvwARUtil.TabIndex = 10
        '
        'tvwPOUtil
        '
        Me.tvwPOUtil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPOUtil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPOUtil.Location = New System.Drawing.Point(0, 0)
        Me.tvwPOUtil.Name = "tvwPOUtil"
        ResetPONumberLock.Name = "ResetPONumberLock"
        ResetPONumberLock.Text = "Reset PO Number Lock"
        ResetVPONumberLock.Name = "ResetVPONumberLock"
        ResetVPONumberLock.Text = "Reset VPO Number Lock"
        PurgePOHistory.Name = "PurgePOHistory"
        PurgePOHistory.Text = "Purge PO History"
        Me.tvwPOUtil.Nodes.AddRange(New System.Windows.Forms.TreeNode() {ResetPONumberLock, ResetVPONumberLock, PurgePOHistory})
        Me.tvwPOUtil.Size = New System.Drawing.Size(205, 84)
        Me.tvwPOUtil.TabIndex = 9
        '
        'tvwPRUtil
        '
        Me.tvwPRUtil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwPRUtil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwPRUtil.Location = New System.Drawing.Point(0, 0)
        Me.tvwPRUtil.Name = "tvwPRUtil"
        VoidPayrollCheck.Name = "VoidPayrollCheck"
        VoidPayrollCheck.Text = "Void Payroll Check"
        JournalYTD.Name = "JournalYTD"
        JournalYTD.Text = "Journal YTD"
        LaborDistribution.Name = "LaborDistribution"
        LaborDistribution.Text = "Labor Distribution"
        AllEmployeesYTD.Name = "AllEmployeesYTD"
        AllEmployeesYTD.Text = "All Employees YTD"
        ClearBalances.Name = "ClearBalances"
        ClearBalances.Text = "Clear Balances"
        EnterTaxInfo.Name = "EnterTaxInfo"
        EnterTaxInfo.Text = "Enter Tax Info for Ded/Benefits"
        CalculateW2s.Name = "CalculateW2s"
        CalculateW2s.Text = "Calculate W2s"
        ReviewEditW2s.Name = "ReviewEditW2s"
        ReviewEditW2s.Text = "Review/Edit W2s"
        PrintW2s.Name = "PrintW2s"
        PrintW2s.Text = "Print W2s"
        W2.Name = "W2"
        W2.Text = "W2"
        Me.tvwPRUtil.Nodes.AddRange(New System.Windows.Forms.TreeNode() {VoidPayrollCheck, ClearBalances, W2})
        Me.tvwPRUtil.Size = New System.Drawing.Size(205, 84)
        Me.tvwPRUtil.TabIndex = 8
        '
        'tvwJCUtil
        '
        Me.tvwJCUtil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwJCUtil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwJCUtil.Location = New System.Drawing.Point(0, 0)
        Me.tvwJCUtil.Name = "tvwJCUtil"
        Node02.Name = "Node0"
        Node02.Text = "Clear Current Costs"
        Node1.Name = "Node1"
        Node1.Text = "Clear Estimates from Jobs"
        Node11.Name = "Node1"
        Node11.Text = "Delete Cost Phase Dictionary"
        Me.tvwJCUtil.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node02, Node1, Node11})
        Me.tvwJCUtil.Size = New System.Drawing.Size(205, 84)
        Me.tvwJCUtil.TabIndex = 7
        '
        'tvwAPUtil
        '
        Me.tvwAPUtil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwAPUtil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwAPUtil.Location = New System.Drawing.Point(0, 0)
        Me.tvwAPUtil.Name = "tvwAPUtil"
        ClearVendorBalances.Name = "ClearVendorBalances"
        ClearVendorBalances.Text = "Clear Vendor Balances"
        ClearCheckHistory.Name = "ClearCheckHistory"
        ClearCheckHistory.Text = "Clear Check History"
        ChangeCheckNumber.Name = "ChangeCheckNumber"
        ChangeCheckNumber.Text = "Change Check Number"
        DeleteVoidedCheck.Name = "DeleteVoidedCheck"
        DeleteVoidedCheck.Text = "Delete Voided Check"
        Me.tvwAPUtil.Nodes.AddRange(New System.Windows.Forms.TreeNode() {ClearVendorBalances, ClearCheckHistory, ChangeCheckNumber, DeleteVoidedCheck})
        Me.tvwAPUtil.Size = New System.Drawing.Size(205, 84)
        Me.tvwAPUtil.TabIndex = 6
        '
        'tvwGLUtil
        '
        Me.tvwGLUtil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwGLUtil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvwGLUtil.Location = New System.Drawing.Point(0, 0)
        Me.tvwGLUtil.Name = "tvwGLUtil"
        GLUtilClrTrn.Name = "GLUtilClrTrn"
        GLUtilClrTrn.Text = "Clear Transactions"
        GLUtilYE.Name = "GLUtilYE"
        GLUtilYE.Text = "Year End Company"
        GLUtilYEJE.Name = "GLUtilYEJE"
        GLUtilYEJE.Text = "Year-End Journal Entry"
        GLSpecClrAmt.Name = "GLSpecClrAmt"
        GLSpecClrAmt.Text = "Clear Account Amounts"
        GLSpecInsDol.Name = "GLSpecInsDol"
        GLSpecInsDol.Text = "Insert $1 in All Accts"
        GLSpecChgGL.Name = "GLSpecChgGL"
        GLSpecChgGL.Text = "Change G/L Acct No"
        GLSpecRecalc.Name = "GLSpecRecalc"
        GLSpecRecalc.Text = "Recalculate Financials"
        GLUtilSpec.Name = "GLUtilSpec"
        GLUtilSpec.Text = "Special Utilities"
        Me.tvwGLUtil.Nodes.AddRange(New System.Windows.Forms.TreeNode() {GLUtilClrTrn, GLUtilYE, GLUtilYEJE, GLUtilSpec})
        Me.tvwGLUtil.Size = New System.Drawing.Size(205, 84)
        Me.tvwGLUtil.TabIndex = 3
        '
        'uipWorkSpace
        '
        Me.uipWorkSpace.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipWorkSpace.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uipWorkSpace.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.FormatStyle
        Me.uipWorkSpace.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uipWorkSpace.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uipWorkSpace.Location = New System.Drawing.Point(214, 149)
        Me.uipWorkSpace.Name = "uipWorkSpace"
        Me.uipWorkSpace.Size = New System.Drawing.Size(807, 373)
        Me.uipWorkSpace.TabIndex = 4
        Me.uipWorkSpace.TabStop = False
        Me.uipWorkSpace.Text = "WorkSpace"
        '
        'uiWorkSpace
        '
        Me.uiWorkSpace.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiWorkSpace.InnerContainer = Me.uiWorkSpaceContainer
        Me.uiWorkSpace.Location = New System.Drawing.Point(0, 22)
        Me.uiWorkSpace.Name = "uiWorkSpace"
        Me.uiWorkSpace.Size = New System.Drawing.Size(807, 351)
        Me.uiWorkSpace.TabIndex = 4
        Me.uiWorkSpace.Text = "WorkSpace"
        '
        'uiWorkSpaceContainer
        '
        Me.uiWorkSpaceContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiWorkSpaceContainer.Name = "uiWorkSpaceContainer"
        Me.uiWorkSpaceContainer.Size = New System.Drawing.Size(805, 349)
        Me.uiWorkSpaceContainer.TabIndex = 0
        '
        'CometDataSet
        '
        Me.CometDataSet.DataSetName = "CometDatabaseDataSet"
        Me.CometDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar.Location = New System.Drawing.Point(0, 525)
        Me.StatusBar.Name = "StatusBar"
        uiStatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        uiStatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        uiStatusBarPanel1.Key = "CurrentCompany"
        uiStatusBarPanel1.ProgressBarValue = 0
        uiStatusBarPanel1.Width = 10
        uiStatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        uiStatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        uiStatusBarPanel2.Key = "CurrentUser"
        uiStatusBarPanel2.ProgressBarValue = 0
        uiStatusBarPanel2.Width = 10
        Me.StatusBar.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {uiStatusBarPanel1, uiStatusBarPanel2})
        Me.StatusBar.Size = New System.Drawing.Size(1024, 23)
        Me.StatusBar.TabIndex = 11
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'objFileDialog
        '
        Me.objFileDialog.FileName = "OpenFileDialog1"
        '
        'ribbonControl
        '
        Me.ribbonControl.ControlBoxMenu.LeftCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdOpenCompany, Me.cmdLogInAsDifferentUser, Me.cmdConnectToDB, Me.cmdTools, Me.cmdHelp})
        Me.ribbonControl.ControlBoxMenu.SuperTipSettings.ImageListProvider = Me.ribbonControl.ControlBoxMenu
        Me.ribbonControl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.Size = New System.Drawing.Size(1024, 146)
        Me.ribbonControl.SuperTipComponent.AutoPopDelay = 2000
        Me.ribbonControl.SuperTipComponent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribbonControl.SuperTipComponent.ImageList = Nothing
        Me.ribbonControl.TabIndex = 13
        Me.ribbonControl.Tabs.AddRange(New Janus.Windows.Ribbon.RibbonTab() {Me.ribPayables, Me.ribJobCost, Me.ribGenLedger, Me.ribReceivables})
        '
        'cmdOpenCompany
        '
        Me.cmdOpenCompany.Key = "cmdOpenCompany"
        Me.cmdOpenCompany.LargeImage = CType(resources.GetObject("cmdOpenCompany.LargeImage"), System.Drawing.Image)
        Me.cmdOpenCompany.Name = "cmdOpenCompany"
        Me.cmdOpenCompany.Style = Janus.Windows.Ribbon.CommandStyle.ImageAndText
        Me.cmdOpenCompany.SuperTipSettings.ImageListProvider = Me.cmdOpenCompany
        Me.cmdOpenCompany.Text = "Open Company"
        '
        'cmdLogInAsDifferentUser
        '
        Me.cmdLogInAsDifferentUser.Key = "DropDownCommand2"
        Me.cmdLogInAsDifferentUser.LargeImage = CType(resources.GetObject("cmdLogInAsDifferentUser.LargeImage"), System.Drawing.Image)
        Me.cmdLogInAsDifferentUser.Name = "cmdLogInAsDifferentUser"
        Me.cmdLogInAsDifferentUser.Style = Janus.Windows.Ribbon.CommandStyle.ImageAndText
        Me.cmdLogInAsDifferentUser.SuperTipSettings.ImageListProvider = Me.cmdLogInAsDifferentUser
        Me.cmdLogInAsDifferentUser.Text = "Log In as differen User"
        '
        'cmdConnectToDB
        '
        Me.cmdConnectToDB.Key = "DropDownCommand3"
        Me.cmdConnectToDB.LargeImage = CType(resources.GetObject("cmdConnectToDB.LargeImage"), System.Drawing.Image)
        Me.cmdConnectToDB.Name = "cmdConnectToDB"
        Me.cmdConnectToDB.Style = Janus.Windows.Ribbon.CommandStyle.ImageAndText
        Me.cmdConnectToDB.SuperTipSettings.ImageListProvider = Me.cmdConnectToDB
        Me.cmdConnectToDB.Text = "Connect to Database"
        '
        'cmdTools
        '
        Me.cmdTools.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdDefinePrinter, Me.cmdDefineSecurity, Me.cmdDataDiagnostics, Me.cmdSystemAdmin})
        Me.cmdTools.Key = "cmdTools"
        Me.cmdTools.LargeImage = CType(resources.GetObject("cmdTools.LargeImage"), System.Drawing.Image)
        Me.cmdTools.Name = "cmdTools"
        Me.cmdTools.Style = Janus.Windows.Ribbon.CommandStyle.ImageAndText
        Me.cmdTools.SuperTipSettings.ImageListProvider = Me.cmdTools
        Me.cmdTools.Text = "Tools"
        '
        'cmdDefinePrinter
        '
        Me.cmdDefinePrinter.Icon = CType(resources.GetObject("cmdDefinePrinter.Icon"), System.Drawing.Icon)
        Me.cmdDefinePrinter.Key = "DropDownCommand4"
        Me.cmdDefinePrinter.Name = "cmdDefinePrinter"
        Me.cmdDefinePrinter.SuperTipSettings.ImageListProvider = Me.cmdDefinePrinter
        Me.cmdDefinePrinter.Text = "Define Printer"
        '
        'cmdDefineSecurity
        '
        Me.cmdDefineSecurity.Icon = CType(resources.GetObject("cmdDefineSecurity.Icon"), System.Drawing.Icon)
        Me.cmdDefineSecurity.Key = "DropDownCommand5"
        Me.cmdDefineSecurity.Name = "cmdDefineSecurity"
        Me.cmdDefineSecurity.SuperTipSettings.ImageListProvider = Me.cmdDefineSecurity
        Me.cmdDefineSecurity.Text = "Define Security"
        '
        'cmdDataDiagnostics
        '
        Me.cmdDataDiagnostics.Icon = CType(resources.GetObject("cmdDataDiagnostics.Icon"), System.Drawing.Icon)
        Me.cmdDataDiagnostics.Key = "DropDownCommand6"
        Me.cmdDataDiagnostics.Name = "cmdDataDiagnostics"
        Me.cmdDataDiagnostics.SuperTipSettings.ImageListProvider = Me.cmdDataDiagnostics
        Me.cmdDataDiagnostics.Text = "Data Diagnostics"
        '
        'cmdSystemAdmin
        '
        Me.cmdSystemAdmin.Icon = CType(resources.GetObject("cmdSystemAdmin.Icon"), System.Drawing.Icon)
        Me.cmdSystemAdmin.Key = "DropDownCommand7"
        Me.cmdSystemAdmin.Name = "cmdSystemAdmin"
        Me.cmdSystemAdmin.SuperTipSettings.ImageListProvider = Me.cmdSystemAdmin
        Me.cmdSystemAdmin.Text = "System Administration"
        '
        'cmdHelp
        '
        Me.cmdHelp.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdHelpContents, Me.cmdDocumentation, Me.cmdWebSite, Me.cmdPurchase, Me.cmdAbout})
        Me.cmdHelp.Key = "cmdHelp"
        Me.cmdHelp.LargeImage = CType(resources.GetObject("cmdHelp.LargeImage"), System.Drawing.Image)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Style = Janus.Windows.Ribbon.CommandStyle.ImageAndText
        Me.cmdHelp.SuperTipSettings.ImageListProvider = Me.cmdHelp
        Me.cmdHelp.Text = "Help"
        '
        'cmdHelpContents
        '
        Me.cmdHelpContents.Icon = CType(resources.GetObject("cmdHelpContents.Icon"), System.Drawing.Icon)
        Me.cmdHelpContents.Key = "DropDownCommand9"
        Me.cmdHelpContents.Name = "cmdHelpContents"
        Me.cmdHelpContents.SuperTipSettings.ImageListProvider = Me.cmdHelpContents
        Me.cmdHelpContents.Text = "Help Contents"
        '
        'cmdDocumentation
        '
        Me.cmdDocumentation.Image = CType(resources.GetObject("cmdDocumentation.Image"), System.Drawing.Image)
        Me.cmdDocumentation.Key = "DropDownCommand10"
        Me.cmdDocumentation.Name = "cmdDocumentation"
        Me.cmdDocumentation.SuperTipSettings.ImageListProvider = Me.cmdDocumentation
        Me.cmdDocumentation.Text = "Documentation"
        '
        'cmdWebSite
        '
        Me.cmdWebSite.Icon = CType(resources.GetObject("cmdWebSite.Icon"), System.Drawing.Icon)
        Me.cmdWebSite.Key = "DropDownCommand11"
        Me.cmdWebSite.Name = "cmdWebSite"
        Me.cmdWebSite.SuperTipSettings.ImageListProvider = Me.cmdWebSite
        Me.cmdWebSite.Text = "Web Site"
        '
        'cmdAbout
        '
        Me.cmdAbout.Image = CType(resources.GetObject("cmdAbout.Image"), System.Drawing.Image)
        Me.cmdAbout.Key = "DropDownCommand1"
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.SuperTipSettings.ImageListProvider = Me.cmdAbout
        Me.cmdAbout.Text = "About JobBooks101®"
        '
        'ribPayables
        '
        Me.ribPayables.Groups.AddRange(New Janus.Windows.Ribbon.RibbonGroup() {Me.grpAPEntry, Me.grpAPMaint, Me.grpAPReports})
        Me.ribPayables.Key = "ribPayables"
        Me.ribPayables.KeyTip = "P"
        Me.ribPayables.Name = "ribPayables"
        Me.ribPayables.Text = "Payables"
        '
        'grpAPEntry
        '
        Me.grpAPEntry.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdAPInvEntry, Me.cmdAPWriteChecks, Me.cmdAPQuickPay, Me.cmdAPBankRec})
        Me.grpAPEntry.DialogButtonSuperTipSettings.ImageListProvider = Me.grpAPEntry
        Me.grpAPEntry.ForegroundStyle.FontBold = CType(False, System.Nullable(Of Boolean))
        Me.grpAPEntry.Key = "grpAPEntry"
        Me.grpAPEntry.Name = "grpAPEntry"
        Me.grpAPEntry.SuperTipSettings.ImageListProvider = Me.grpAPEntry
        Me.grpAPEntry.Text = "Entry and Pmts"
        '
        'cmdAPInvEntry
        '
        Me.cmdAPInvEntry.Image = CType(resources.GetObject("cmdAPInvEntry.Image"), System.Drawing.Image)
        Me.cmdAPInvEntry.Key = "cmdAPInvEntry"
        Me.cmdAPInvEntry.Name = "cmdAPInvEntry"
        Me.cmdAPInvEntry.SuperTipSettings.ImageListProvider = Me.cmdAPInvEntry
        Me.cmdAPInvEntry.Text = "Invoice Entry"
        '
        'cmdAPWriteChecks
        '
        Me.cmdAPWriteChecks.Image = CType(resources.GetObject("cmdAPWriteChecks.Image"), System.Drawing.Image)
        Me.cmdAPWriteChecks.Key = "cmdAPWriteChecks"
        Me.cmdAPWriteChecks.Name = "cmdAPWriteChecks"
        Me.cmdAPWriteChecks.SuperTipSettings.ImageListProvider = Me.cmdAPWriteChecks
        Me.cmdAPWriteChecks.Text = "Write Checks"
        '
        'cmdAPQuickPay
        '
        Me.cmdAPQuickPay.Image = CType(resources.GetObject("cmdAPQuickPay.Image"), System.Drawing.Image)
        Me.cmdAPQuickPay.Key = "cmdAPQuickPay"
        Me.cmdAPQuickPay.Name = "cmdAPQuickPay"
        Me.cmdAPQuickPay.SuperTipSettings.ImageListProvider = Me.cmdAPQuickPay
        Me.cmdAPQuickPay.Text = "Quick Pay"
        '
        'cmdAPBankRec
        '
        Me.cmdAPBankRec.Image = CType(resources.GetObject("cmdAPBankRec.Image"), System.Drawing.Image)
        Me.cmdAPBankRec.Key = "cmdAPBankRec"
        Me.cmdAPBankRec.Name = "cmdAPBankRec"
        Me.cmdAPBankRec.SuperTipSettings.ImageListProvider = Me.cmdAPBankRec
        Me.cmdAPBankRec.Text = "Bank Reconciliation"
        '
        'grpAPMaint
        '
        Me.grpAPMaint.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdAPVendors, Me.cmdAPTerms})
        Me.grpAPMaint.DialogButtonSuperTipSettings.ImageListProvider = Me.grpAPMaint
        Me.grpAPMaint.Key = "grpAPMaint"
        Me.grpAPMaint.Name = "grpAPMaint"
        Me.grpAPMaint.SuperTipSettings.ImageListProvider = Me.grpAPMaint
        Me.grpAPMaint.Text = "Maintenance"
        '
        'cmdAPVendors
        '
        Me.cmdAPVendors.Image = CType(resources.GetObject("cmdAPVendors.Image"), System.Drawing.Image)
        Me.cmdAPVendors.Key = "cmdAPVendors"
        Me.cmdAPVendors.Name = "cmdAPVendors"
        Me.cmdAPVendors.SuperTipSettings.ImageListProvider = Me.cmdAPVendors
        Me.cmdAPVendors.Text = "Vendors"
        '
        'cmdAPTerms
        '
        Me.cmdAPTerms.Image = CType(resources.GetObject("cmdAPTerms.Image"), System.Drawing.Image)
        Me.cmdAPTerms.Key = "cmdAPTerms"
        Me.cmdAPTerms.Name = "cmdAPTerms"
        Me.cmdAPTerms.SuperTipSettings.ImageListProvider = Me.cmdAPTerms
        Me.cmdAPTerms.Text = "Payment Terms"
        '
        'grpAPReports
        '
        Me.grpAPReports.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdAPOpenItem, Me.cmdAPChkReg, Me.cmdAPJTDDetails})
        Me.grpAPReports.DialogButtonSuperTipSettings.ImageListProvider = Me.grpAPReports
        Me.grpAPReports.Key = "grpAPReports"
        Me.grpAPReports.Name = "grpAPReports"
        Me.grpAPReports.SuperTipSettings.ImageListProvider = Me.grpAPReports
        Me.grpAPReports.Text = "Reports"
        '
        'cmdAPOpenItem
        '
        Me.cmdAPOpenItem.Image = CType(resources.GetObject("cmdAPOpenItem.Image"), System.Drawing.Image)
        Me.cmdAPOpenItem.Key = "cmdAPOpenItem"
        Me.cmdAPOpenItem.Name = "cmdAPOpenItem"
        Me.cmdAPOpenItem.SuperTipSettings.ImageListProvider = Me.cmdAPOpenItem
        Me.cmdAPOpenItem.Text = "Open Item Aging"
        '
        'cmdAPChkReg
        '
        Me.cmdAPChkReg.Image = CType(resources.GetObject("cmdAPChkReg.Image"), System.Drawing.Image)
        Me.cmdAPChkReg.Key = "cmdAPChkReg"
        Me.cmdAPChkReg.Name = "cmdAPChkReg"
        Me.cmdAPChkReg.SuperTipSettings.ImageListProvider = Me.cmdAPChkReg
        Me.cmdAPChkReg.Text = "Check Register"
        '
        'cmdAPJTDDetails
        '
        Me.cmdAPJTDDetails.Image = CType(resources.GetObject("cmdAPJTDDetails.Image"), System.Drawing.Image)
        Me.cmdAPJTDDetails.Key = "cmdAPJTDDetails"
        Me.cmdAPJTDDetails.Name = "cmdAPJTDDetails"
        Me.cmdAPJTDDetails.SuperTipSettings.ImageListProvider = Me.cmdAPJTDDetails
        Me.cmdAPJTDDetails.Text = "JTD Details"
        '
        'ribJobCost
        '
        Me.ribJobCost.Groups.AddRange(New Janus.Windows.Ribbon.RibbonGroup() {Me.grpJCEntry, Me.grpJCEstimates, Me.grpJCMaint, Me.grpJCReports})
        Me.ribJobCost.Key = "ribJobCost"
        Me.ribJobCost.KeyTip = "J"
        Me.ribJobCost.Name = "ribJobCost"
        Me.ribJobCost.Text = "Job Cost"
        '
        'grpJCEntry
        '
        Me.grpJCEntry.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdJCEnterCosts, Me.cmdJCEnterClos})
        Me.grpJCEntry.DialogButtonSuperTipSettings.ImageListProvider = Me.grpJCEntry
        Me.grpJCEntry.Key = "grpJCEntry"
        Me.grpJCEntry.Name = "grpJCEntry"
        Me.grpJCEntry.SuperTipSettings.ImageListProvider = Me.grpJCEntry
        Me.grpJCEntry.Text = "Entry"
        '
        'cmdJCEnterCosts
        '
        Me.cmdJCEnterCosts.Image = CType(resources.GetObject("cmdJCEnterCosts.Image"), System.Drawing.Image)
        Me.cmdJCEnterCosts.Key = "cmdJCEnterCosts"
        Me.cmdJCEnterCosts.Name = "cmdJCEnterCosts"
        Me.cmdJCEnterCosts.SuperTipSettings.ImageListProvider = Me.cmdJCEnterCosts
        Me.cmdJCEnterCosts.Text = "Enter Job Costs"
        '
        'cmdJCEnterClos
        '
        Me.cmdJCEnterClos.Image = CType(resources.GetObject("cmdJCEnterClos.Image"), System.Drawing.Image)
        Me.cmdJCEnterClos.Key = "cmdJCEnterClos"
        Me.cmdJCEnterClos.Name = "cmdJCEnterClos"
        Me.cmdJCEnterClos.SuperTipSettings.ImageListProvider = Me.cmdJCEnterClos
        Me.cmdJCEnterClos.Text = "Enter Closing Stmts"
        '
        'grpJCEstimates
        '
        Me.grpJCEstimates.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdJCEnterEst, Me.cmdJCLoadEst})
        Me.grpJCEstimates.DialogButtonSuperTipSettings.ImageListProvider = Me.grpJCEstimates
        Me.grpJCEstimates.Key = "grpJCEstimates"
        Me.grpJCEstimates.Name = "grpJCEstimates"
        Me.grpJCEstimates.SuperTipSettings.ImageListProvider = Me.grpJCEstimates
        Me.grpJCEstimates.Text = "Estimates"
        '
        'cmdJCEnterEst
        '
        Me.cmdJCEnterEst.Image = CType(resources.GetObject("cmdJCEnterEst.Image"), System.Drawing.Image)
        Me.cmdJCEnterEst.Key = "cmdJCEnterEst"
        Me.cmdJCEnterEst.Name = "cmdJCEnterEst"
        Me.cmdJCEnterEst.SuperTipSettings.ImageListProvider = Me.cmdJCEnterEst
        Me.cmdJCEnterEst.Text = "Enter Estimates"
        '
        'cmdJCLoadEst
        '
        Me.cmdJCLoadEst.Image = CType(resources.GetObject("cmdJCLoadEst.Image"), System.Drawing.Image)
        Me.cmdJCLoadEst.Key = "cmdJCLoadEst"
        Me.cmdJCLoadEst.Name = "cmdJCLoadEst"
        Me.cmdJCLoadEst.SuperTipSettings.ImageListProvider = Me.cmdJCLoadEst
        Me.cmdJCLoadEst.Text = "Load Estimates"
        '
        'grpJCMaint
        '
        Me.grpJCMaint.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdJCSetupProjects, Me.cmdJCSetupJobs})
        Me.grpJCMaint.DialogButtonSuperTipSettings.ImageListProvider = Me.grpJCMaint
        Me.grpJCMaint.Key = "grpJCMaint"
        Me.grpJCMaint.Name = "grpJCMaint"
        Me.grpJCMaint.SuperTipSettings.ImageListProvider = Me.grpJCMaint
        Me.grpJCMaint.Text = "Maintenance"
        '
        'cmdJCSetupProjects
        '
        Me.cmdJCSetupProjects.Image = CType(resources.GetObject("cmdJCSetupProjects.Image"), System.Drawing.Image)
        Me.cmdJCSetupProjects.Key = "cmdJCSetupProjects"
        Me.cmdJCSetupProjects.Name = "cmdJCSetupProjects"
        Me.cmdJCSetupProjects.SuperTipSettings.ImageListProvider = Me.cmdJCSetupProjects
        Me.cmdJCSetupProjects.Text = "Set Up Projects"
        '
        'cmdJCSetupJobs
        '
        Me.cmdJCSetupJobs.Image = CType(resources.GetObject("cmdJCSetupJobs.Image"), System.Drawing.Image)
        Me.cmdJCSetupJobs.Key = "cmdJCSetupJobs"
        Me.cmdJCSetupJobs.Name = "cmdJCSetupJobs"
        Me.cmdJCSetupJobs.SuperTipSettings.ImageListProvider = Me.cmdJCSetupJobs
        Me.cmdJCSetupJobs.Text = "Set Up Jobs"
        '
        'grpJCReports
        '
        Me.grpJCReports.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdJCRptPhase, Me.cmdJCRptJTD, Me.cmdJCRptSumm})
        Me.grpJCReports.DialogButtonSuperTipSettings.ImageListProvider = Me.grpJCReports
        Me.grpJCReports.Key = "grpJCReports"
        Me.grpJCReports.Name = "grpJCReports"
        Me.grpJCReports.SuperTipSettings.ImageListProvider = Me.grpJCReports
        Me.grpJCReports.Text = "Reports"
        '
        'cmdJCRptPhase
        '
        Me.cmdJCRptPhase.Image = CType(resources.GetObject("cmdJCRptPhase.Image"), System.Drawing.Image)
        Me.cmdJCRptPhase.Key = "cmdJCRptPhase"
        Me.cmdJCRptPhase.Name = "cmdJCRptPhase"
        Me.cmdJCRptPhase.SuperTipSettings.ImageListProvider = Me.cmdJCRptPhase
        Me.cmdJCRptPhase.Text = "Job Costs by Phase"
        '
        'cmdJCRptJTD
        '
        Me.cmdJCRptJTD.Image = CType(resources.GetObject("cmdJCRptJTD.Image"), System.Drawing.Image)
        Me.cmdJCRptJTD.Key = "cmdJCRptJTD"
        Me.cmdJCRptJTD.Name = "cmdJCRptJTD"
        Me.cmdJCRptJTD.SuperTipSettings.ImageListProvider = Me.cmdJCRptJTD
        Me.cmdJCRptJTD.Text = "Job-to-Date Details"
        '
        'cmdJCRptSumm
        '
        Me.cmdJCRptSumm.Image = CType(resources.GetObject("cmdJCRptSumm.Image"), System.Drawing.Image)
        Me.cmdJCRptSumm.Key = "cmdJCRptSumm"
        Me.cmdJCRptSumm.Name = "cmdJCRptSumm"
        Me.cmdJCRptSumm.SuperTipSettings.ImageListProvider = Me.cmdJCRptSumm
        Me.cmdJCRptSumm.Text = "Job Cost Summary"
        '
        'ribGenLedger
        '
        Me.ribGenLedger.Groups.AddRange(New Janus.Windows.Ribbon.RibbonGroup() {Me.grpGLEntry, Me.grpGLMaint, Me.grpGLReports})
        Me.ribGenLedger.Key = "ribGenLedger"
        Me.ribGenLedger.KeyTip = "G"
        Me.ribGenLedger.Name = "ribGenLedger"
        Me.ribGenLedger.Text = "G/L"
        '
        'grpGLEntry
        '
        Me.grpGLEntry.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdGLJE, Me.cmdGLCashRec})
        Me.grpGLEntry.DialogButtonSuperTipSettings.ImageListProvider = Me.grpGLEntry
        Me.grpGLEntry.Key = "grpGLEntry"
        Me.grpGLEntry.Name = "grpGLEntry"
        Me.grpGLEntry.SuperTipSettings.ImageListProvider = Me.grpGLEntry
        Me.grpGLEntry.Text = "Entry"
        '
        'cmdGLJE
        '
        Me.cmdGLJE.Image = CType(resources.GetObject("cmdGLJE.Image"), System.Drawing.Image)
        Me.cmdGLJE.Key = "cmdGLJE"
        Me.cmdGLJE.Name = "cmdGLJE"
        Me.cmdGLJE.SuperTipSettings.ImageListProvider = Me.cmdGLJE
        Me.cmdGLJE.Text = "Journal Entry"
        '
        'cmdGLCashRec
        '
        Me.cmdGLCashRec.Image = CType(resources.GetObject("cmdGLCashRec.Image"), System.Drawing.Image)
        Me.cmdGLCashRec.Key = "cmdGLCashRec"
        Me.cmdGLCashRec.Name = "cmdGLCashRec"
        Me.cmdGLCashRec.SuperTipSettings.ImageListProvider = Me.cmdGLCashRec
        Me.cmdGLCashRec.Text = "Cash Receipts"
        '
        'grpGLMaint
        '
        Me.grpGLMaint.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdGLChOfAcct, Me.cmdGLSrcDesc})
        Me.grpGLMaint.DialogButtonSuperTipSettings.ImageListProvider = Me.grpGLMaint
        Me.grpGLMaint.Key = "grpGLMaint"
        Me.grpGLMaint.Name = "grpGLMaint"
        Me.grpGLMaint.SuperTipSettings.ImageListProvider = Me.grpGLMaint
        Me.grpGLMaint.Text = "Maintenance"
        '
        'cmdGLChOfAcct
        '
        Me.cmdGLChOfAcct.Image = CType(resources.GetObject("cmdGLChOfAcct.Image"), System.Drawing.Image)
        Me.cmdGLChOfAcct.Key = "cmdGLChOfAcct"
        Me.cmdGLChOfAcct.Name = "cmdGLChOfAcct"
        Me.cmdGLChOfAcct.SuperTipSettings.ImageListProvider = Me.cmdGLChOfAcct
        Me.cmdGLChOfAcct.Text = "Chart of Accounts"
        '
        'cmdGLSrcDesc
        '
        Me.cmdGLSrcDesc.Image = CType(resources.GetObject("cmdGLSrcDesc.Image"), System.Drawing.Image)
        Me.cmdGLSrcDesc.Key = "cmdGLSrcDesc"
        Me.cmdGLSrcDesc.Name = "cmdGLSrcDesc"
        Me.cmdGLSrcDesc.SuperTipSettings.ImageListProvider = Me.cmdGLSrcDesc
        Me.cmdGLSrcDesc.Text = "Source Descriptions"
        '
        'grpGLReports
        '
        Me.grpGLReports.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdGLAcctInq, Me.cmdGLGenLedg, Me.cmdGLFinan, Me.cmdGLTrial})
        Me.grpGLReports.DialogButtonSuperTipSettings.ImageListProvider = Me.grpGLReports
        Me.grpGLReports.Key = "grpGLReports"
        Me.grpGLReports.Name = "grpGLReports"
        Me.grpGLReports.SuperTipSettings.ImageListProvider = Me.grpGLReports
        Me.grpGLReports.Text = "Reports"
        '
        'cmdGLAcctInq
        '
        Me.cmdGLAcctInq.Image = CType(resources.GetObject("cmdGLAcctInq.Image"), System.Drawing.Image)
        Me.cmdGLAcctInq.Key = "cmdGLAcctInq"
        Me.cmdGLAcctInq.Name = "cmdGLAcctInq"
        Me.cmdGLAcctInq.SuperTipSettings.ImageListProvider = Me.cmdGLAcctInq
        Me.cmdGLAcctInq.Text = "Acct. Balance Inquiry"
        '
        'cmdGLGenLedg
        '
        Me.cmdGLGenLedg.Image = CType(resources.GetObject("cmdGLGenLedg.Image"), System.Drawing.Image)
        Me.cmdGLGenLedg.Key = "cmdGLGenLedg"
        Me.cmdGLGenLedg.Name = "cmdGLGenLedg"
        Me.cmdGLGenLedg.SuperTipSettings.ImageListProvider = Me.cmdGLGenLedg
        Me.cmdGLGenLedg.Text = "Gen. Ledger Report"
        '
        'cmdGLFinan
        '
        Me.cmdGLFinan.Image = CType(resources.GetObject("cmdGLFinan.Image"), System.Drawing.Image)
        Me.cmdGLFinan.Key = "cmdGLFinan"
        Me.cmdGLFinan.Name = "cmdGLFinan"
        Me.cmdGLFinan.SuperTipSettings.ImageListProvider = Me.cmdGLFinan
        Me.cmdGLFinan.Text = "Financial Reports"
        '
        'cmdGLTrial
        '
        Me.cmdGLTrial.Image = CType(resources.GetObject("cmdGLTrial.Image"), System.Drawing.Image)
        Me.cmdGLTrial.Key = "cmdGLTrial"
        Me.cmdGLTrial.Name = "cmdGLTrial"
        Me.cmdGLTrial.SuperTipSettings.ImageListProvider = Me.cmdGLTrial
        Me.cmdGLTrial.Text = "Trial Balance"
        '
        'ribReceivables
        '
        Me.ribReceivables.Groups.AddRange(New Janus.Windows.Ribbon.RibbonGroup() {Me.grpAREntry, Me.grpARMaint, Me.grpARReports})
        Me.ribReceivables.Key = "ribReceivables"
        Me.ribReceivables.KeyTip = "R"
        Me.ribReceivables.Name = "ribReceivables"
        Me.ribReceivables.Text = "Receivables"
        '
        'grpAREntry
        '
        Me.grpAREntry.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdAREntInv, Me.cmdARPrtInv, Me.cmdARPostPmts})
        Me.grpAREntry.DialogButtonSuperTipSettings.ImageListProvider = Me.grpAREntry
        Me.grpAREntry.Key = "RibbonGroup1"
        Me.grpAREntry.Name = "grpAREntry"
        Me.grpAREntry.SuperTipSettings.ImageListProvider = Me.grpAREntry
        Me.grpAREntry.Text = "Entry"
        '
        'cmdAREntInv
        '
        Me.cmdAREntInv.Image = CType(resources.GetObject("cmdAREntInv.Image"), System.Drawing.Image)
        Me.cmdAREntInv.Key = "cmdAREntInv"
        Me.cmdAREntInv.Name = "cmdAREntInv"
        Me.cmdAREntInv.SuperTipSettings.ImageListProvider = Me.cmdAREntInv
        Me.cmdAREntInv.Text = "Enter Invoices"
        '
        'cmdARPrtInv
        '
        Me.cmdARPrtInv.Image = CType(resources.GetObject("cmdARPrtInv.Image"), System.Drawing.Image)
        Me.cmdARPrtInv.Key = "cmdARPrtInv"
        Me.cmdARPrtInv.Name = "cmdARPrtInv"
        Me.cmdARPrtInv.SuperTipSettings.ImageListProvider = Me.cmdARPrtInv
        Me.cmdARPrtInv.Text = "Print/Post Invoices"
        '
        'cmdARPostPmts
        '
        Me.cmdARPostPmts.Image = CType(resources.GetObject("cmdARPostPmts.Image"), System.Drawing.Image)
        Me.cmdARPostPmts.Key = "cmdARPostPmts"
        Me.cmdARPostPmts.Name = "cmdARPostPmts"
        Me.cmdARPostPmts.SuperTipSettings.ImageListProvider = Me.cmdARPostPmts
        Me.cmdARPostPmts.Text = "Post Payments"
        '
        'grpARMaint
        '
        Me.grpARMaint.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdARCust, Me.cmdARCatg})
        Me.grpARMaint.DialogButtonSuperTipSettings.ImageListProvider = Me.grpARMaint
        Me.grpARMaint.Key = "grpARMaint"
        Me.grpARMaint.Name = "grpARMaint"
        Me.grpARMaint.SuperTipSettings.ImageListProvider = Me.grpARMaint
        Me.grpARMaint.Text = "Maintenance"
        '
        'cmdARCust
        '
        Me.cmdARCust.Image = CType(resources.GetObject("cmdARCust.Image"), System.Drawing.Image)
        Me.cmdARCust.Key = "cmdARCust"
        Me.cmdARCust.Name = "cmdARCust"
        Me.cmdARCust.SuperTipSettings.ImageListProvider = Me.cmdARCust
        Me.cmdARCust.Text = "Customers"
        '
        'cmdARCatg
        '
        Me.cmdARCatg.Image = CType(resources.GetObject("cmdARCatg.Image"), System.Drawing.Image)
        Me.cmdARCatg.Key = "cmdARCatg"
        Me.cmdARCatg.Name = "cmdARCatg"
        Me.cmdARCatg.SuperTipSettings.ImageListProvider = Me.cmdARCatg
        Me.cmdARCatg.Text = "Billing/Payment Categories"
        '
        'grpARReports
        '
        Me.grpARReports.Commands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.cmdAROpnItm, Me.cmdARCustList})
        Me.grpARReports.DialogButtonSuperTipSettings.ImageListProvider = Me.grpARReports
        Me.grpARReports.Key = "grpARReports"
        Me.grpARReports.Name = "grpARReports"
        Me.grpARReports.SuperTipSettings.ImageListProvider = Me.grpARReports
        Me.grpARReports.Text = "Reports"
        '
        'cmdAROpnItm
        '
        Me.cmdAROpnItm.Image = CType(resources.GetObject("cmdAROpnItm.Image"), System.Drawing.Image)
        Me.cmdAROpnItm.Key = "cmdAROpnItm"
        Me.cmdAROpnItm.Name = "cmdAROpnItm"
        Me.cmdAROpnItm.SuperTipSettings.ImageListProvider = Me.cmdAROpnItm
        Me.cmdAROpnItm.Text = "Open Item Aging"
        '
        'cmdARCustList
        '
        Me.cmdARCustList.Image = CType(resources.GetObject("cmdARCustList.Image"), System.Drawing.Image)
        Me.cmdARCustList.Key = "cmdARCustList"
        Me.cmdARCustList.Name = "cmdARCustList"
        Me.cmdARCustList.SuperTipSettings.ImageListProvider = Me.cmdARCustList
        Me.cmdARCustList.Text = "Customer Lists"
        '
        'cmdPurchase
        '
        Me.cmdPurchase.Image = CType(resources.GetObject("cmdPurchase.Image"), System.Drawing.Image)
        Me.cmdPurchase.Key = "DropDownCommand1"
        Me.cmdPurchase.Name = "cmdPurchase"
        Me.cmdPurchase.SuperTipSettings.ImageListProvider = Me.cmdPurchase
        Me.cmdPurchase.Text = "Purchase JobBooks101®"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 548)
        Me.Controls.Add(Me.uipWorkSpace)
        Me.Controls.Add(Me.uipNavigator)
        Me.Controls.Add(Me.ribbonControl)
        Me.Controls.Add(Me.StatusBar)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.Text = "JobBooks101"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.uiEntry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiEntry.ResumeLayout(False)
        CType(Me.uipReportFolders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipReportFolders.ResumeLayout(False)
        CType(Me.uipEntry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiMaintenance.ResumeLayout(False)
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uipNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipNavigator.ResumeLayout(False)
        CType(Me.uiNavEntry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiNavEntry.ResumeLayout(False)
        CType(Me.uipAPEntry1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipAPEntry1.ResumeLayout(False)
        Me.uipAPEntry1Container.ResumeLayout(False)
        CType(Me.uiChkWriting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiChkWriting.ResumeLayout(False)
        CType(Me.uipAPChkWriting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipAPChkWriting.ResumeLayout(False)
        Me.uipAPChkWritingContainer.ResumeLayout(False)
        CType(Me.uiDrawSch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiDrawSch.ResumeLayout(False)
        CType(Me.uipJCDraw1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipJCDraw1.ResumeLayout(False)
        Me.uipJCDraw1Container.ResumeLayout(False)
        CType(Me.uiProcessing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiProcessing.ResumeLayout(False)
        CType(Me.uipProcessing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipProcessing.ResumeLayout(False)
        Me.uipProcessingContainer.ResumeLayout(False)
        CType(Me.uiNavReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiNavReports.ResumeLayout(False)
        CType(Me.uipReporting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipReporting.ResumeLayout(False)
        Me.uipReportingContainer.ResumeLayout(False)
        CType(Me.uipReporting2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipReporting2.ResumeLayout(False)
        Me.uipReporting2Container.ResumeLayout(False)
        Me.pnlOutputOptions.ResumeLayout(False)
        Me.pnlOutputOptions.PerformLayout()
        CType(Me.picHTML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMSWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMSExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiNavMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiNavMaintenance.ResumeLayout(False)
        CType(Me.uipAPMaint1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipAPMaint1.ResumeLayout(False)
        Me.uipAPMaint1Container.ResumeLayout(False)
        CType(Me.uiNavUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiNavUtilities.ResumeLayout(False)
        CType(Me.uipUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipUtilities.ResumeLayout(False)
        Me.uipReportsContainer.ResumeLayout(False)
        CType(Me.uipWorkSpace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uipWorkSpace.ResumeLayout(False)
        CType(Me.uiWorkSpace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiWorkSpace.ResumeLayout(False)
        CType(Me.CometDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
