Imports System.ComponentModel

''' Identifies error codes returned when processing dispatchgate jobs
Public Enum DGJErrorCode
    ''' <summary>
    ''' These codes have explicit numbers, so reordering or inserting members does not change
    ''' the values of existing codes.
    ''' </summary>
    None = 0
    Failed = 1
    FailedAddJob = 2
    OleDbConnectionFailed = 3
    SecurityFailed = 4
    DataError = 5
    Unspecified = 6
End Enum

''' Identifies the result of processing an imported job file
'''  Possible Values: Success, Failed, InvalidAccount etc
Public Enum DGJobResult

    ''' Successfully processed file and created / updated all jobs in file
    Success

    ''' Error occurred in processing file 
    Failed

    ''' Unable to confirm a valid client account for the job
    InvalidAccount

    ''' Payment Reference is invalid - not available to client
    InvalidPaymentBy

    ''' Missing Payment Reference from imported job file
    MissingPaymentBy

    ''' Could not generate a unique job number for this imported job
    FailedGetJobNumber

    ''' Invalid xml format - missing nodes, etc
    InvalidXmlFormat

    ''' No dispatchgate job detail nodes found in file
    NoJobDetail

    ''' No options section found in xml format file. This node is optional
    NoOptions
End Enum

''' Contains DispatchGate related enumerations
Module DispatchGateEnums

''' Defines Message Icon values 
Friend Enum MessageIcon
    ''' <summary>
    ''' Members without explicit values number from 0 in declaration order, so inserting a
    ''' member shifts every later value.
    ''' </summary>
    General
    Incoming
    Outgoing
    Warning
    Critical
    MailSent
    MailReceived
End Enum


''' Defines Client Source values 
''' Possible Values: None, FromClient, ToClient
Friend Enum ClientSource
    None
    FromClient
    ToClient
End Enum


''' Represents Client Vehicle values 
''' Possible Values: None, Default1, Default2
Friend Enum ClientVehicle
    None
    Default1
    Default2
End Enum

''' <summary>
''' Defines the result of attempting to save a Maintenance Log entry
''' </summary>
Public Enum DataResult
    ''' <summary>
    ''' OK is 0, which is also the default of an unassigned DataResult variable.
    ''' </summary>
    OK
    Failed
    NoPrivledges
    ExceptionThrown
End Enum


''' Database type enums, Access and SQL Server  
'''  Possible Values: MSAccess, SqlServer
Friend Enum DatabaseType
    MSAccess
    SqlServer
End Enum


''' Identifies the filename of a database 
'''  Possible Values: Dispatcher, AcardaLib, AcardaLibData
Friend Enum DatabaseName
    Dispatcher
    AcardaLib
    AcardaLibData
End Enum

'''  Identifies enums for displaying a dialog 
'''  Possible Values: OK, Cancel, Button1, Button2
Friend Enum DispatchGateDialogResult
    OK
    Cancel
    Button1
    Button2
End Enum


''' Used to represent the displayed report group 
'''  Possible Values: All, gexArchived, gexClients, gexClosed, gexDispatched, gexJobRecord, gexRecurring, gexReport1, gexReport2, gexReport3, gexSearch, gexToDispatch
Friend Enum GridName
    All
    gexArchived
    gexClients
    gexClosed
    gexDispatched
    gexJobRecord
    gexRecurring
    gexReport1
    gexReport2
    gexReport3
    gexSearch
    gexToDispatch
End Enum


''' Levels of user access for operators 
'''  Possible Values: Disabled, Limited, Full, Administrator
Friend Enum AccessLevel
    Disabled
    Limited
    Full
    Administrator
End Enum


''' Represents the types of result you can get when attempting to login to dispatchgate 
'''  Possible Values: None, Success, InvalidUserName, InvalidPassword, InvalidAccess, Failed, Cancelled, TooManyAttempts, LoggedOut
Friend Enum LoginResult
    None
    Success
    InvalidUserName
    InvalidPassword
    InvalidAccess
    Failed
    Cancelled
    TooManyAttempts
    LoggedOut
End Enum


''' <summary>
''' The underlying type is Short, not Integer. Casts to or from this enum, and any storage of
''' it, use 16-bit values 0 to 3.
''' </summary>
Friend Enum EmailStatus As Short
    <Description("No Email")>
    NoEmail
    <Description("Send Email")>
    SendEmail
    <Description("Email Sent")>
    EmailSent
    <Description("Email Error")>
    EmailError
End Enum


''' Represents the type of engine
'''  Possible Values: None, Scanner, MessageMedia etc
Friend Enum EngineType
    None
    MessageMedia
    [Email]
    Navman
    Wipath
    SmarTrak
    Scanner
    ScannerII
    EmailAlerts
    FieldAgent

    ''' <summary>
    ''' This value is pinned at 62, well past the sequential run of 0 to 9. Adding members after
    ''' FieldAgent will not collide with it until a member reaches 62.
    ''' </summary>
    ScannerAndEmail = 62
End Enum

''' Represents the device a vehicle is reached by (Vehicles.vehEngineType)
'''  Possible Values: None, MobileNG, ScannerII, EMail etc
Friend Enum VehicleEngineType
    None = 0
    MobileNG
    ScannerII
    EMail
    TCS2Terminal
    TCS3Terminal
    TCS4Plus
    ScannerIII
    SMS
End Enum

Friend Enum FilterOperand
    Equals
    NotEquals
End Enum


''' Represents the types of import export template 
'''  Possible Values: ImportClients, ExportClients, ImportJobs,ExportJobs
Friend Enum ImportExportTemplate
    ''' <summary>
    ''' Numbering starts at 1, so ExportClients is 2, ImportJobs is 3 and ExportJobs is 4. The
    ''' default value 0 matches no member.
    ''' </summary>
    ImportClients = 1
    ExportClients
    ImportJobs
    ExportJobs
End Enum


Friend Enum MemoStatus
    Send
    Sent
    Received
    Read
    ''' <summary>
    ''' Warning is pinned at 5, which leaves 4 unused. Error follows as 6.
    ''' </summary>
    Warning = 5
    [Error]
End Enum


Friend Enum JobStatus
    None = 0
    NewJob
    Dispatch
    Received
    Declined
    Accepted
    Started
    Complete
    Closed
    Recall
    Recalled
    Cancelled
    Stalled

    ''' <summary>
    ''' The sequence continues from Stalled (12), so Immediate is 13 and UserDefined1 to
    ''' UserDefined5 are 14 to 18.
    ''' </summary>
    Immediate
    UserDefined1
    UserDefined2
    UserDefined3
    UserDefined4
    UserDefined5

    ''' <summary>
    ''' Failed is pinned at 20 and 19 is unused. The members after it run from NoShow at 21 to
    ''' WaitingOnDevice at 26. Adding more than one member before this line makes a later one
    ''' share 20 with Failed, which VB accepts without error.
    ''' </summary>
    Failed = 20
    NoShow
    NoDebtor
    Dispatching
    Recalling
    Deleted
    WaitingOnDevice
End Enum


Friend Enum JobExportStatus
    None
    InProgress
    Exported
End Enum

Friend Enum CustomLabelTableName
    Jobs
    Clients
End Enum

''' <summary>
''' The Description text is only available through reflection. ToString still returns the member
''' name, such as "MonthlyDay".
''' </summary>
Friend Enum RecurrencePattern
    <Description("Every Day")> Everyday
    <Description("Selected Days")> SelectedDays
    <Description("Monthly on specified date")> MonthlyDay
    <Description("Yearly on specified date")> YearlyMonth
End Enum

Friend Enum MaintenanceTaskType
    ''' <summary>
    ''' None has no Description, so any lookup of description text must fall back for it.
    ''' </summary>
    None
    <Description("Close Jobs")> CloseJobs
    <Description("Purge Deleted Jobs")> PurgeDeletedJobs
    <Description("Purge Sent & Received Messages")> PurgeMessages
    <Description("Purge Old Log Files")> DeleteOldLogFiles
    <Description("Backup Databases")> BackupDatabases
    <Description("Compact Databases")> CompactDatabases
    <Description("Archive Jobs")> ArchiveJobs
    <Description("Purge Archived Jobs")> PurgeArchivedJobs
    <Description("SQL Full Data Backup")> SQLFullDataBackup
    <Description("SQL Differential Data Backup")> SQLDifferentialDataBackup
    <Description("SQL Index Maintenance")> SQLIndexMaintenance
End Enum

''' <summary>
''' Each day is a distinct power of two so days combine with Or. For example, Monday Or Friday
''' is 34, and Monday through Friday together is 62.
''' </summary>
<Flags()>
Friend Enum RecurrenceDays
    None = 0
    Sunday = 1
    Monday = 2
    Tuesday = 4
    Wednesday = 8
    Thursday = 16
    Friday = 32
    Saturday = 64
End Enum

Friend Enum RecurrenceEveryDayPattern
    EveryDays
    EveryWeekDay
    EveryWeekendDay
End Enum

Friend Enum RecurrenceMonthlyDayPattern
    DateOfMonth
    DayOfMonth
End Enum

Friend Enum RecurrenceYearlyMonthPattern
    DateOfMonth
    DayOfMonth
End Enum

Friend Enum RecurrenceRangePattern
    NoEnd
    EndAfter
    EndDate
End Enum

Friend Enum ReturnDataType
    None
    NumericLong
    Text
    NumericSingle
    CascadeText
    CascadeMemo
    [Date]
    YesNo
    CurrencyLong
    CurrencySingle
    Mileage
    SignOnGlass
    Camera
End Enum

Friend Enum SysMsgSeverity
    Critical
    Warning
    Informational
End Enum

Friend Enum FieldAgentMessageType
    ''' <summary>
    ''' The lower-case member names are exactly what ToString returns and what a case-sensitive
    ''' Enum.Parse expects.
    ''' </summary>
    recv
    sent
    read
End Enum

Public Enum SelectClientFieldID
    None
    ''' <summary>
    ''' FromClient, ToClient and PaymentBy are pinned at 4, 5 and 6. None is 0.
    ''' </summary>
    FromClient = 4
    ToClient = 5
    PaymentBy = 6
End Enum

Public Enum LoginRequiredResult
    [No]
    [Yes]
    [Error]
End Enum

Public Enum LorrinixObjectsType
    None
    LicenceByteData
    ExportReport
End Enum

End Module

''' Contains DispatchGate job related enumerations
Module DispatchGateJobEnums

''' Defines which clients the zone is taken from (optZoneDetails)
'''  Possible Values: None, All, ClientOnly
Friend Enum ZoneDetailsType
    None = 0
    All
    ClientOnly
End Enum

End Module
