Friend Partial Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnjobJobRID = New Global.System.Data.DataColumn("jobJobRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobJobRID)
            Me.columnjobJobNumber = New Global.System.Data.DataColumn("jobJobNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobJobNumber)
            Me.columnjobClientRef = New Global.System.Data.DataColumn("jobClientRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobClientRef)
            Me.columnjobFromClient = New Global.System.Data.DataColumn("jobFromClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromClient)
            Me.columnjobToClient = New Global.System.Data.DataColumn("jobToClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToClient)
            Me.columnjobPaymentBy = New Global.System.Data.DataColumn("jobPaymentBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobPaymentBy)
            Me.columnjobCost = New Global.System.Data.DataColumn("jobCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCost)
            Me.columnjobVehicle = New Global.System.Data.DataColumn("jobVehicle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobVehicle)
            Me.columnjobType = New Global.System.Data.DataColumn("jobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobType)
            Me.columnjobNotes = New Global.System.Data.DataColumn("jobNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNotes)
            Me.columnjobRep = New Global.System.Data.DataColumn("jobRep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobRep)
            Me.columnjobSusRID = New Global.System.Data.DataColumn("jobSusRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobSusRID)
            Me.columnjobZonRID = New Global.System.Data.DataColumn("jobZonRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobZonRID)
            Me.columnjobDTScheduledTime = New Global.System.Data.DataColumn("jobDTScheduledTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTScheduledTime)
            Me.columnjobDTNewJob = New Global.System.Data.DataColumn("jobDTNewJob", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTNewJob)
            Me.columnjobDTPendingDispatch = New Global.System.Data.DataColumn("jobDTPendingDispatch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTPendingDispatch)
            Me.columnjobDTJobReceived = New Global.System.Data.DataColumn("jobDTJobReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobReceived)
            Me.columnjobDTJobStarted = New Global.System.Data.DataColumn("jobDTJobStarted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobStarted)
            Me.columnjobDTJobComplete = New Global.System.Data.DataColumn("jobDTJobComplete", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobComplete)
            Me.columnjobDTJobClosed = New Global.System.Data.DataColumn("jobDTJobClosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobClosed)
            Me.columnjobDTLatestStatus = New Global.System.Data.DataColumn("jobDTLatestStatus", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTLatestStatus)
            Me.columnjobGroup = New Global.System.Data.DataColumn("jobGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobGroup)
            Me.columnjobText1 = New Global.System.Data.DataColumn("jobText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText1)
            Me.columnjobText2 = New Global.System.Data.DataColumn("jobText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText2)
            Me.columnjobText3 = New Global.System.Data.DataColumn("jobText3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText3)
            Me.columnjobText4 = New Global.System.Data.DataColumn("jobText4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText4)
            Me.columnjobText5 = New Global.System.Data.DataColumn("jobText5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText5)
            Me.columnjobText6 = New Global.System.Data.DataColumn("jobText6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText6)
            Me.columnjobText7 = New Global.System.Data.DataColumn("jobText7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText7)
            Me.columnjobText8 = New Global.System.Data.DataColumn("jobText8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText8)
            Me.columnjobText9 = New Global.System.Data.DataColumn("jobText9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobText9)
            Me.columnjobYesNo1 = New Global.System.Data.DataColumn("jobYesNo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo1)
            Me.columnjobYesNo2 = New Global.System.Data.DataColumn("jobYesNo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo2)
            Me.columnjobYesNo3 = New Global.System.Data.DataColumn("jobYesNo3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo3)
            Me.columnjobYesNo4 = New Global.System.Data.DataColumn("jobYesNo4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo4)
            Me.columnjobYesNo5 = New Global.System.Data.DataColumn("jobYesNo5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo5)
            Me.columnjobYesNo6 = New Global.System.Data.DataColumn("jobYesNo6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobYesNo6)
            Me.columnjobNumericLong1 = New Global.System.Data.DataColumn("jobNumericLong1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong1)
            Me.columnjobNumericLong2 = New Global.System.Data.DataColumn("jobNumericLong2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong2)
            Me.columnjobNumericLong3 = New Global.System.Data.DataColumn("jobNumericLong3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong3)
            Me.columnjobNumericLong4 = New Global.System.Data.DataColumn("jobNumericLong4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong4)
            Me.columnjobNumericLong5 = New Global.System.Data.DataColumn("jobNumericLong5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong5)
            Me.columnjobNumericLong6 = New Global.System.Data.DataColumn("jobNumericLong6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong6)
            Me.columnjobNumericLong7 = New Global.System.Data.DataColumn("jobNumericLong7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong7)
            Me.columnjobNumericLong8 = New Global.System.Data.DataColumn("jobNumericLong8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong8)
            Me.columnjobNumericLong9 = New Global.System.Data.DataColumn("jobNumericLong9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericLong9)
            Me.columnjobNumericSng1 = New Global.System.Data.DataColumn("jobNumericSng1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng1)
            Me.columnjobNumericSng2 = New Global.System.Data.DataColumn("jobNumericSng2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng2)
            Me.columnjobNumericSng3 = New Global.System.Data.DataColumn("jobNumericSng3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng3)
            Me.columnjobNumericSng4 = New Global.System.Data.DataColumn("jobNumericSng4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng4)
            Me.columnjobNumericSng5 = New Global.System.Data.DataColumn("jobNumericSng5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng5)
            Me.columnjobNumericSng6 = New Global.System.Data.DataColumn("jobNumericSng6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng6)
            Me.columnjobNumericSng7 = New Global.System.Data.DataColumn("jobNumericSng7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng7)
            Me.columnjobNumericSng8 = New Global.System.Data.DataColumn("jobNumericSng8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng8)
            Me.columnjobNumericSng9 = New Global.System.Data.DataColumn("jobNumericSng9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobNumericSng9)
            Me.columnjobCurrency1 = New Global.System.Data.DataColumn("jobCurrency1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency1)
            Me.columnjobCurrency2 = New Global.System.Data.DataColumn("jobCurrency2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency2)
            Me.columnjobCurrency3 = New Global.System.Data.DataColumn("jobCurrency3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency3)
            Me.columnjobCurrency4 = New Global.System.Data.DataColumn("jobCurrency4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency4)
            Me.columnjobCurrency5 = New Global.System.Data.DataColumn("jobCurrency5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency5)
            Me.columnjobCurrency6 = New Global.System.Data.DataColumn("jobCurrency6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCurrency6)
            Me.columnjobDate1 = New Global.System.Data.DataColumn("jobDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDate1)
            Me.columnjobDate2 = New Global.System.Data.DataColumn("jobDate2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDate2)
            Me.columnjobDate3 = New Global.System.Data.DataColumn("jobDate3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDate3)
            Me.columnjobDateTime1 = New Global.System.Data.DataColumn("jobDateTime1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDateTime1)
            Me.columnjobDateTime2 = New Global.System.Data.DataColumn("jobDateTime2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDateTime2)
            Me.columnjobDateTime3 = New Global.System.Data.DataColumn("jobDateTime3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDateTime3)
            Me.columnjobMemo1 = New Global.System.Data.DataColumn("jobMemo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobMemo1)
            Me.columnjobProducts = New Global.System.Data.DataColumn("jobProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobProducts)
            Me.columnjobToContactName = New Global.System.Data.DataColumn("jobToContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToContactName)
            Me.columnjobToContactTel = New Global.System.Data.DataColumn("jobToContactTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToContactTel)
            Me.columnjobToContactMob = New Global.System.Data.DataColumn("jobToContactMob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToContactMob)
            Me.columnjobAccountNumber = New Global.System.Data.DataColumn("jobAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobAccountNumber)
            Me.columnjobCustomID = New Global.System.Data.DataColumn("jobCustomID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobCustomID)
            Me.columnjobLog = New Global.System.Data.DataColumn("jobLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobLog)
            Me.columnjobAccAction = New Global.System.Data.DataColumn("jobAccAction", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobAccAction)
            Me.columnjobPS = New Global.System.Data.DataColumn("jobPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobPS)
            Me.columnjobPO = New Global.System.Data.DataColumn("jobPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobPO)
            Me.columnjobTenantName = New Global.System.Data.DataColumn("jobTenantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobTenantName)
            Me.columnjobTenantPhone = New Global.System.Data.DataColumn("jobTenantPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobTenantPhone)
            Me.columnjobDTDispatch = New Global.System.Data.DataColumn("jobDTDispatch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTDispatch)
            Me.columnjobDTRequired = New Global.System.Data.DataColumn("jobDTRequired", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTRequired)
            Me.columnjobToAddressLine1 = New Global.System.Data.DataColumn("jobToAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToAddressLine1)
            Me.columnjobToAddressLine2 = New Global.System.Data.DataColumn("jobToAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToAddressLine2)
            Me.columnjobToSuburb = New Global.System.Data.DataColumn("jobToSuburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToSuburb)
            Me.columnjobToCity = New Global.System.Data.DataColumn("jobToCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToCity)
            Me.columnjobSiteAddress = New Global.System.Data.DataColumn("jobSiteAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobSiteAddress)
            Me.columnjobInvoiceRef = New Global.System.Data.DataColumn("jobInvoiceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobInvoiceRef)
            Me.columnjobEmailStatus = New Global.System.Data.DataColumn("jobEmailStatus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobEmailStatus)
            Me.columnjobResponseTime = New Global.System.Data.DataColumn("jobResponseTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobResponseTime)
            Me.columnjobDTJobAccepted = New Global.System.Data.DataColumn("jobDTJobAccepted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTJobAccepted)
            Me.columnjobFromAddressLine1 = New Global.System.Data.DataColumn("jobFromAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromAddressLine1)
            Me.columnjobFromAddressLine2 = New Global.System.Data.DataColumn("jobFromAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromAddressLine2)
            Me.columnjobFromSuburb = New Global.System.Data.DataColumn("jobFromSuburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromSuburb)
            Me.columnjobFromCity = New Global.System.Data.DataColumn("jobFromCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromCity)
            Me.columnjobFromContactName = New Global.System.Data.DataColumn("jobFromContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromContactName)
            Me.columnjobFromContactTel = New Global.System.Data.DataColumn("jobFromContactTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromContactTel)
            Me.columnjobFromContactMob = New Global.System.Data.DataColumn("jobFromContactMob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromContactMob)
            Me.columnjobList1 = New Global.System.Data.DataColumn("jobList1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList1)
            Me.columnjobList2 = New Global.System.Data.DataColumn("jobList2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList2)
            Me.columnjobList3 = New Global.System.Data.DataColumn("jobList3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList3)
            Me.columnjobList4 = New Global.System.Data.DataColumn("jobList4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList4)
            Me.columnjobList5 = New Global.System.Data.DataColumn("jobList5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList5)
            Me.columnjobList6 = New Global.System.Data.DataColumn("jobList6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList6)
            Me.columnjobList7 = New Global.System.Data.DataColumn("jobList7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList7)
            Me.columnjobList8 = New Global.System.Data.DataColumn("jobList8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList8)
            Me.columnjobList9 = New Global.System.Data.DataColumn("jobList9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobList9)
            Me.columnjobDTEndTime = New Global.System.Data.DataColumn("jobDTEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDTEndTime)
            Me.columnjobClientRID = New Global.System.Data.DataColumn("jobClientRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobClientRID)
            Me.columnjobExportStatus = New Global.System.Data.DataColumn("jobExportStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobExportStatus)
            Me.columnjobVehicleOrder = New Global.System.Data.DataColumn("jobVehicleOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobVehicleOrder)
            Me.columnjobEmailAddress = New Global.System.Data.DataColumn("jobEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobEmailAddress)
            Me.columnjobToPostCode = New Global.System.Data.DataColumn("jobToPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToPostCode)
            Me.columnjobToState = New Global.System.Data.DataColumn("jobToState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToState)
            Me.columnjobToCountry = New Global.System.Data.DataColumn("jobToCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobToCountry)
            Me.columnjobFromPostCode = New Global.System.Data.DataColumn("jobFromPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromPostCode)
            Me.columnjobFromState = New Global.System.Data.DataColumn("jobFromState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromState)
            Me.columnjobFromCountry = New Global.System.Data.DataColumn("jobFromCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobFromCountry)
            Me.columnjobDispatchCentreRID = New Global.System.Data.DataColumn("jobDispatchCentreRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobDispatchCentreRID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnjobJobRID}, true))
            Me.columnjobJobRID.AutoIncrement = true
            Me.columnjobJobRID.AutoIncrementSeed = -1
            Me.columnjobJobRID.AutoIncrementStep = -1
            Me.columnjobJobRID.AllowDBNull = false
            Me.columnjobJobRID.Unique = true
            Me.columnjobClientRef.MaxLength = 50
            Me.columnjobFromClient.MaxLength = 50
            Me.columnjobToClient.MaxLength = 50
            Me.columnjobPaymentBy.MaxLength = 50
            Me.columnjobVehicle.MaxLength = 50
            Me.columnjobType.MaxLength = 50
            Me.columnjobNotes.MaxLength = 536870910
            Me.columnjobRep.MaxLength = 50
            Me.columnjobGroup.MaxLength = 50
            Me.columnjobText1.MaxLength = 255
            Me.columnjobText2.MaxLength = 255
            Me.columnjobText3.MaxLength = 255
            Me.columnjobText4.MaxLength = 255
            Me.columnjobText5.MaxLength = 255
            Me.columnjobText6.MaxLength = 255
            Me.columnjobText7.MaxLength = 255
            Me.columnjobText8.MaxLength = 255
            Me.columnjobText9.MaxLength = 255
            Me.columnjobMemo1.MaxLength = 536870910
            Me.columnjobProducts.MaxLength = 536870910
            Me.columnjobToContactName.MaxLength = 50
            Me.columnjobToContactTel.MaxLength = 50
            Me.columnjobToContactMob.MaxLength = 50
            Me.columnjobAccountNumber.MaxLength = 20
            Me.columnjobCustomID.MaxLength = 20
            Me.columnjobLog.MaxLength = 536870910
            Me.columnjobPS.MaxLength = 100
            Me.columnjobPO.MaxLength = 100
            Me.columnjobTenantName.MaxLength = 50
            Me.columnjobTenantPhone.MaxLength = 50
            Me.columnjobToAddressLine1.MaxLength = 50
            Me.columnjobToAddressLine2.MaxLength = 50
            Me.columnjobToSuburb.MaxLength = 50
            Me.columnjobToCity.MaxLength = 50
            Me.columnjobSiteAddress.MaxLength = 536870910
            Me.columnjobInvoiceRef.MaxLength = 50
            Me.columnjobResponseTime.MaxLength = 20
            Me.columnjobFromAddressLine1.MaxLength = 50
            Me.columnjobFromAddressLine2.MaxLength = 50
            Me.columnjobFromSuburb.MaxLength = 50
            Me.columnjobFromCity.MaxLength = 50
            Me.columnjobFromContactName.MaxLength = 50
            Me.columnjobFromContactTel.MaxLength = 50
            Me.columnjobFromContactMob.MaxLength = 50
            Me.columnjobList1.MaxLength = 50
            Me.columnjobList2.MaxLength = 50
            Me.columnjobList3.MaxLength = 50
            Me.columnjobList4.MaxLength = 50
            Me.columnjobList5.MaxLength = 50
            Me.columnjobList6.MaxLength = 50
            Me.columnjobList7.MaxLength = 50
            Me.columnjobList8.MaxLength = 50
            Me.columnjobList9.MaxLength = 50
            Me.columnjobEmailAddress.MaxLength = 255
            Me.columnjobToPostCode.MaxLength = 50
            Me.columnjobToState.MaxLength = 50
            Me.columnjobToCountry.MaxLength = 50
            Me.columnjobFromPostCode.MaxLength = 50
            Me.columnjobFromState.MaxLength = 50
            Me.columnjobFromCountry.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJobsRow() As JobsRow
            Return CType(Me.NewRow,JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JobsRowChangedEvent) Is Nothing) Then
                RaiseEvent JobsRowChanged(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JobsRowChangingEvent) Is Nothing) Then
                RaiseEvent JobsRowChanging(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JobsRowDeletedEvent) Is Nothing) Then
                RaiseEvent JobsRowDeleted(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JobsRowDeletingEvent) Is Nothing) Then
                RaiseEvent JobsRowDeleting(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJobsRow(ByVal row As JobsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
