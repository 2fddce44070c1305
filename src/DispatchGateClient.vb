' Holds one client record as private fields behind public properties, for XML serialization under
' fixed element names and for binary serialization. An instance comes from one of two places: the
' parameterless constructor, after which XmlSerializer or callers fill the properties, or the
' Friend constructor, which copies a DispatcherDS.ClientsRow's non-null columns straight into the
' fields. Most string setters pass the value through a shared DispatchGateValidation instance with
' a per-field length limit and store what it returns. ValidationErrors reads back what that
' validator reports. Address and FullAddress are computed views, ignored by XML, that join the
' non-blank physical address parts with commas.
Imports System.Xml.Serialization
Imports System.Text

''' <summary>
''' Serializable covers binary formatting of every field except dgv. The XML shape is set separately
''' by the XmlElement and XmlIgnore attributes on each property.
''' </summary>
<Serializable()> Public Class DispatchGateClient


#Region " Variable Deceleration "
    ''' <summary>
    ''' Marked NonSerialized, so binary serialization skips it. Field initializers and
    ''' constructors do not run on binary deserialization, so OnDeserialized makes a new one.
    ''' XmlSerializer never writes private fields, so it plays no part in the XML either.
    ''' </summary>
    <NonSerialized()> Private dgv As New DispatchGateValidation

    ''' <summary>
    ''' The record key has no setter check, so any Integer is stored, and a client built with the
    ''' parameterless constructor holds 0 until something sets it.
    ''' </summary>
    Private m_cliClientRID As Integer

    ''' <summary>
    ''' String fields start as String.Empty rather than Nothing. A field that is never set, or whose
    ''' row column was null, can therefore still be trimmed by Address and FullAddress.
    ''' </summary>
    Private m_cliContact As String = String.Empty
    Private m_cliCompany As String = String.Empty
    Private m_cliContactTel As String = String.Empty
    Private m_cliContactFax As String = String.Empty
    Private m_cliPhysicalAddress1 As String = String.Empty
    Private m_cliPhysicalAddress2 As String = String.Empty
    Private m_cliPhysicalCity As String = String.Empty
    Private m_cliState1 As String = String.Empty
    Private m_cliPostCode1 As String = String.Empty
    Private m_cliCountry1 As String = String.Empty
    Private m_cliInvoiceAddress1 As String = String.Empty
    Private m_cliInvoiceAddress2 As String = String.Empty
    Private m_cliInvoiceCity As String = String.Empty
    Private m_cliState2 As String = String.Empty
    Private m_cliPostCode2 As String = String.Empty
    Private m_cliCountry2 As String = String.Empty
    Private m_cliClientStatus As String = String.Empty
    Private m_cliCreditRating As String = String.Empty
    Private m_cliClientRating As String = String.Empty
    ''' <summary>
    ''' Decimal, Boolean and Integer fields keep their type defaults (0 or False) when neither a
    ''' setter nor a non-null row column gives them a value.
    ''' </summary>
    Private m_cliSpecialRate1 As Decimal
    Private m_cliSpecialRate2 As Decimal
    Private m_cliSpecialRate3 As Decimal
    Private m_cliAccountNumber As String = String.Empty
    Private m_cliLastInvoiceNumber As String = String.Empty
    Private m_cliZonRID As Integer
    Private m_cliContactMobile As String = String.Empty
    Private m_cliMemo As String = String.Empty
    Private m_cliYesNo1 As Boolean
    Private m_cliYesNo2 As Boolean
    Private m_cliYesNo3 As Boolean
    Private m_cliText1 As String = String.Empty
    Private m_cliText2 As String = String.Empty
    Private m_cliText3 As String = String.Empty
    Private m_cliCurrency1 As Decimal
    Private m_cliCurrency2 As Decimal
    Private m_cliCurrency3 As Decimal
    ''' <summary>
    ''' The nullable dates stay Nothing unless set. The row constructor assigns them only for
    ''' non-null columns, so Nothing here matches a null column.
    ''' </summary>
    Private m_cliDate1 As Nullable(Of DateTime)
    Private m_cliDate2 As Nullable(Of DateTime)
    Private m_cliDate3 As Nullable(Of DateTime)
    Private m_cliCustomID As String = String.Empty
    Private m_cliDefaultVehicle As String = String.Empty
    Private m_cliSuburb1 As String = String.Empty
    Private m_cliSuburb2 As String = String.Empty
    Private m_cliDefaultVehicle2 As String = String.Empty
    Private m_cliSendEmail As Boolean
    Private m_cliEmail As String = String.Empty

    ''' <summary>
    ''' Starts at 1, not 0, so a client from the parameterless constructor, or from a row whose
    ''' cliDispatchCentreRID column is null, still holds 1 in this field.
    ''' </summary>
    Private m_cliDispatchCentreRID As Integer = 1
#End Region

#Region " Property Deceleration "
    ''' <summary>
    ''' XmlIgnore keeps this out of XML in both directions. The getter checks dgv for Nothing before
    ''' calling its ToString.
    ''' </summary>
    <Xml.Serialization.XmlIgnore()> Public ReadOnly Property ValidationErrors As String
        Get
            ' An empty dgv.ToString gives String.Empty, so callers can test for errors with
            ' String.IsNullOrEmpty.
            If Not dgv Is Nothing AndAlso Not String.IsNullOrEmpty(dgv.ToString) Then
                Return dgv.ToString
            Else
                Return String.Empty
            End If
        End Get
    End Property
#End Region

    ''' <summary>
    ''' XmlSerializer needs this public parameterless constructor. Only the field initializers run,
    ''' leaving strings empty, numbers 0, flags False, dates Nothing and cliDispatchCentreRID at 1.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Binary deserialization skips the NonSerialized validator, so the setters get a new one.
    ''' </summary>
    <Runtime.Serialization.OnDeserialized()> Private Sub OnDeserialized(ByVal context As Runtime.Serialization.StreamingContext)
        ' This runs after the serialized fields are restored. Because the validator was never
        ' written, errors recorded on it before serialization are not carried over, and
        ' ValidationErrors starts from a fresh validator.
        dgv = New DispatchGateValidation
    End Sub

    ''' <summary>
    ''' No validation on the key. XML deserialization sets it through this setter, while the row
    ''' constructor writes the field directly.
    ''' </summary>
    <Xml.Serialization.XmlElement(ElementName:="cliClientRID")> Public Property cliClientRID() As Integer

        Get
            Return m_cliClientRID
        End Get
        Set(ByVal value As Integer)

            m_cliClientRID = value

        End Set

    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliContact")> Public Property cliContact() As String
        Get
            Return m_cliContact
        End Get
        Set(ByVal value As String)
            ' The field gets whatever ValidateLength returns for a 50-character limit. The first
            ' argument repeats the XML element name, so keep the two in step when renaming a
            ' property.
            m_cliContact = dgv.ValidateLength("cliContact", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCompany")> Public Property cliCompany() As String
        Get
            Return m_cliCompany
        End Get
        Set(ByVal value As String)
            ' FullAddress reads this value as its first part.
            m_cliCompany = dgv.ValidateLength("cliCompany", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliContactTel")> Public Property cliContactTel() As String
        Get
            Return m_cliContactTel
        End Get
        Set(ByVal value As String)
            m_cliContactTel = dgv.ValidateLength("cliContactTel", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliContactFax")> Public Property cliContactFax() As String
        Get
            Return m_cliContactFax
        End Get
        Set(ByVal value As String)
            m_cliContactFax = dgv.ValidateLength("cliContactFax", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliPhysicalAddress1")> Public Property cliPhysicalAddress1() As String
        Get
            Return m_cliPhysicalAddress1
        End Get
        Set(ByVal value As String)
            ' The physical address lines, cliSuburb1, cliPhysicalCity and cliPostCode1 feed both
            ' Address and FullAddress, so a value accepted here appears in those joined strings.
            m_cliPhysicalAddress1 = dgv.ValidateLength("cliPhysicalAddress1", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliPhysicalAddress2")> Public Property cliPhysicalAddress2() As String
        Get
            Return m_cliPhysicalAddress2
        End Get
        Set(ByVal value As String)
            m_cliPhysicalAddress2 = dgv.ValidateLength("cliPhysicalAddress2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliPhysicalCity")> Public Property cliPhysicalCity() As String
        Get
            Return m_cliPhysicalCity
        End Get
        Set(ByVal value As String)
            m_cliPhysicalCity = dgv.ValidateLength("cliPhysicalCity", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliState1")> Public Property cliState1() As String
        Get
            Return m_cliState1
        End Get
        Set(ByVal value As String)
            ' State and country are stored but left out of Address and FullAddress.
            m_cliState1 = dgv.ValidateLength("cliState1", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliPostCode1")> Public Property cliPostCode1() As String
        Get
            Return m_cliPostCode1
        End Get
        Set(ByVal value As String)
            m_cliPostCode1 = dgv.ValidateLength("cliPostCode1", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCountry1")> Public Property cliCountry1() As String
        Get
            Return m_cliCountry1
        End Get
        Set(ByVal value As String)
            m_cliCountry1 = dgv.ValidateLength("cliCountry1", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliInvoiceAddress1")> Public Property cliInvoiceAddress1() As String
        Get
            Return m_cliInvoiceAddress1
        End Get
        Set(ByVal value As String)
            ' The invoice address fields share the 50-character limit, but no computed property in
            ' this class reads them.
            m_cliInvoiceAddress1 = dgv.ValidateLength("cliInvoiceAddress1", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliInvoiceAddress2")> Public Property cliInvoiceAddress2() As String
        Get
            Return m_cliInvoiceAddress2
        End Get
        Set(ByVal value As String)
            m_cliInvoiceAddress2 = dgv.ValidateLength("cliInvoiceAddress2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliInvoiceCity")> Public Property cliInvoiceCity() As String
        Get
            Return m_cliInvoiceCity
        End Get
        Set(ByVal value As String)
            m_cliInvoiceCity = dgv.ValidateLength("cliInvoiceCity", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliState2")> Public Property cliState2() As String
        Get
            Return m_cliState2
        End Get
        Set(ByVal value As String)
            m_cliState2 = dgv.ValidateLength("cliState2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliPostCode2")> Public Property cliPostCode2() As String
        Get
            Return m_cliPostCode2
        End Get
        Set(ByVal value As String)
            m_cliPostCode2 = dgv.ValidateLength("cliPostCode2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCountry2")> Public Property cliCountry2() As String
        Get
            Return m_cliCountry2
        End Get
        Set(ByVal value As String)
            m_cliCountry2 = dgv.ValidateLength("cliCountry2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliClientStatus")> Public Property cliClientStatus() As String
        Get
            Return m_cliClientStatus
        End Get
        Set(ByVal value As String)
            ' Status and both ratings use a tighter 10-character limit than the address fields.
            m_cliClientStatus = dgv.ValidateLength("cliClientStatus", value, 10)

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCreditRating")> Public Property cliCreditRating() As String
        Get
            Return m_cliCreditRating
        End Get
        Set(ByVal value As String)
            m_cliCreditRating = dgv.ValidateLength("cliCreditRating", value, 10)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliClientRating")> Public Property cliClientRating() As String
        Get
            Return m_cliClientRating
        End Get
        Set(ByVal value As String)
            m_cliClientRating = dgv.ValidateLength("cliClientRating", value, 10)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliSpecialRate1")> Public Property cliSpecialRate1() As Decimal
        Get
            Return m_cliSpecialRate1
        End Get
        Set(ByVal value As Decimal)

            ' Decimal setters store the value as given, with no range or sign check on rates or
            ' currency amounts.
            m_cliSpecialRate1 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliSpecialRate2")> Public Property cliSpecialRate2() As Decimal
        Get
            Return m_cliSpecialRate2
        End Get
        Set(ByVal value As Decimal)

            m_cliSpecialRate2 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliSpecialRate3")> Public Property cliSpecialRate3() As Decimal
        Get
            Return m_cliSpecialRate3
        End Get
        Set(ByVal value As Decimal)

            m_cliSpecialRate3 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliAccountNumber")> Public Property cliAccountNumber() As String
        Get
            Return m_cliAccountNumber
        End Get
        Set(ByVal value As String)
            ' The account number, last invoice number and custom ID share a 20-character limit.
            m_cliAccountNumber = dgv.ValidateLength("cliAccountNumber", value, 20)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliLastInvoiceNumber")> Public Property cliLastInvoiceNumber() As String
        Get
            Return m_cliLastInvoiceNumber
        End Get
        Set(ByVal value As String)
            m_cliLastInvoiceNumber = dgv.ValidateLength("cliLastInvoiceNumber", value, 20)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliZonRID")> Public Property cliZonRID() As Integer
        Get
            Return m_cliZonRID
        End Get
        Set(ByVal value As Integer)

            ' Stored unchecked, like the other Integer keys.
            m_cliZonRID = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliContactMobile")> Public Property cliContactMobile() As String
        Get
            Return m_cliContactMobile
        End Get
        Set(ByVal value As String)
            m_cliContactMobile = dgv.ValidateLength("cliContactMobile", value, 50)
        End Set
    End Property

    <Xml.Serialization.XmlElement(ElementName:="cliMemo")> Public Property cliMemo() As String
        Get
            Return m_cliMemo
        End Get
        Set(ByVal value As String)

            ' This is the only string setter that skips ValidateLength. Any length is stored, no
            ' validation entry results, and a caller passing Nothing leaves the field Nothing.
            m_cliMemo = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliYesNo1")> Public Property cliYesNo1() As Boolean
        Get
            Return m_cliYesNo1
        End Get
        Set(ByVal value As Boolean)

            ' The Boolean flags have no validation. False is both their default and the value kept
            ' when the row column is null.
            m_cliYesNo1 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliYesNo2")> Public Property cliYesNo2() As Boolean
        Get
            Return m_cliYesNo2
        End Get
        Set(ByVal value As Boolean)

            m_cliYesNo2 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliYesNo3")> Public Property cliYesNo3() As Boolean
        Get
            Return m_cliYesNo3
        End Get
        Set(ByVal value As Boolean)

            m_cliYesNo3 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliText1")> Public Property cliText1() As String
        Get
            Return m_cliText1
        End Get
        Set(ByVal value As String)
            ' The generic text fields use the standard 50-character limit.
            m_cliText1 = dgv.ValidateLength("cliText1", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliText2")> Public Property cliText2() As String
        Get
            Return m_cliText2
        End Get
        Set(ByVal value As String)
            m_cliText2 = dgv.ValidateLength("cliText2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliText3")> Public Property cliText3() As String
        Get
            Return m_cliText3
        End Get
        Set(ByVal value As String)
            m_cliText3 = dgv.ValidateLength("cliText3", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCurrency1")> Public Property cliCurrency1() As Decimal
        Get
            Return m_cliCurrency1
        End Get
        Set(ByVal value As Decimal)

            m_cliCurrency1 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCurrency2")> Public Property cliCurrency2() As Decimal
        Get
            Return m_cliCurrency2
        End Get
        Set(ByVal value As Decimal)

            m_cliCurrency2 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCurrency3")> Public Property cliCurrency3() As Decimal
        Get
            Return m_cliCurrency3
        End Get
        Set(ByVal value As Decimal)

            m_cliCurrency3 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliDate1")> Public Property cliDate1() As Nullable(Of DateTime)
        Get
            Return m_cliDate1
        End Get
        Set(ByVal value As Nullable(Of DateTime))

            ' Nothing is accepted and stored, which matches a null date column from the row
            ' constructor.
            m_cliDate1 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliDate2")> Public Property cliDate2() As Nullable(Of DateTime)
        Get
            Return m_cliDate2
        End Get
        Set(ByVal value As Nullable(Of DateTime))

            m_cliDate2 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliDate3")> Public Property cliDate3() As Nullable(Of DateTime)
        Get
            Return m_cliDate3
        End Get
        Set(ByVal value As Nullable(Of DateTime))

            m_cliDate3 = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliCustomID")> Public Property cliCustomID() As String
        Get
            Return m_cliCustomID
        End Get
        Set(ByVal value As String)
            ' Same 20-character limit as the account number fields.
            m_cliCustomID = dgv.ValidateLength("cliCustomID", value, 20)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliDefaultVehicle")> Public Property cliDefaultVehicle() As String
        Get
            Return m_cliDefaultVehicle
        End Get
        Set(ByVal value As String)
            ' Both default vehicle fields take up to 50 characters through the same validator
            ' call.
            m_cliDefaultVehicle = dgv.ValidateLength("cliDefaultVehicle", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliSuburb1")> Public Property cliSuburb1() As String
        Get
            Return m_cliSuburb1
        End Get
        Set(ByVal value As String)
            ' cliSuburb1 sits between the street lines and the city in Address and FullAddress;
            ' cliSuburb2 is not used there.
            m_cliSuburb1 = dgv.ValidateLength("cliSuburb1", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliSuburb2")> Public Property cliSuburb2() As String
        Get
            Return m_cliSuburb2
        End Get
        Set(ByVal value As String)
            m_cliSuburb2 = dgv.ValidateLength("cliSuburb2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliDefaultVehicle2")> Public Property cliDefaultVehicle2() As String
        Get
            Return m_cliDefaultVehicle2
        End Get
        Set(ByVal value As String)
            m_cliDefaultVehicle2 = dgv.ValidateLength("cliDefaultVehicle2", value, 50)
        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliSendEmail")> Public Property cliSendEmail() As Boolean
        Get
            Return m_cliSendEmail
        End Get
        Set(ByVal value As Boolean)

            ' Stored apart from cliEmail, and nothing in this class ties the flag to whether an
            ' email value is present.
            m_cliSendEmail = value

        End Set
    End Property
    <Xml.Serialization.XmlElement(ElementName:="cliEmail")> Public Property cliEmail() As String
        Get
            Return m_cliEmail
        End Get
        Set(ByVal value As String)
            ' The longest limit in the class, 255 characters.
            m_cliEmail = dgv.ValidateLength("cliEmail", value, 255)
        End Set
    End Property

    ''' <summary>
    ''' Joins the trimmed street lines, suburb, city and post code in that order, skipping any part
    ''' that is empty after trimming. separator is empty until the first part is written and ", "
    ''' afterwards, so commas appear only between parts. Example: Address1 " A ", Address2 "",
    ''' Suburb1 "S", City "  " and PostCode1 "P" give "A, S, P". All parts blank give String.Empty.
    ''' </summary>
    <Xml.Serialization.XmlIgnore()> Public ReadOnly Property Address As String
        Get
            Dim sb As New StringBuilder
            Dim separator As String = String.Empty

            ' Trimming before the empty test drops a whitespace-only part instead of leaving a
            ' stray separator. It also means the field must not be Nothing when this runs.
            If Not String.IsNullOrEmpty(m_cliPhysicalAddress1.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPhysicalAddress1.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalAddress2.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPhysicalAddress2.Trim)
                ' Setting separator again after each part is harmless, because every later part
                ' still needs the same ", " prefix.
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliSuburb1.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliSuburb1.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalCity.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPhysicalCity.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPostCode1.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPostCode1.Trim)
                separator = ", "
            End If

            ' An empty builder yields String.Empty here, so callers can test the result with
            ' String.IsNullOrEmpty.
            Return sb.ToString.Trim
        End Get
    End Property
    ''' <summary>
    ''' Uses the same joining rules as Address with cliCompany put in front; keep the part order of
    ''' the two properties aligned if either changes. Example: Company "C", Address1 "A", PostCode1
    ''' "P" and the rest blank give "C, A, P". With a blank company, the result equals Address.
    ''' </summary>
    <Xml.Serialization.XmlIgnore()> Public ReadOnly Property FullAddress As String
        Get
            Dim sb As New StringBuilder
            Dim separator As String = String.Empty

            ' Company comes first, so when present it is written with an empty separator and every
            ' later part gets ", ".
            If Not String.IsNullOrEmpty(m_cliCompany.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliCompany.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalAddress1.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPhysicalAddress1.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalAddress2.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPhysicalAddress2.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliSuburb1.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliSuburb1.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalCity.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPhysicalCity.Trim)
                separator = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPostCode1.Trim) Then
                sb.AppendFormat("{0}{1}", separator, m_cliPostCode1.Trim)
                separator = ", "
            End If

            ' The parts were trimmed when appended and no separator trails, so a non-empty result
            ' starts and ends with part text.
            Return sb.ToString.Trim
        End Get
    End Property

    ''' <summary>
    ''' Unlike the other Integer properties, this one starts at 1 from its field initializer. An XML
    ''' document that lacks the cliDispatchCentreRID element therefore leaves 1 in place.
    ''' </summary>
    <Xml.Serialization.XmlElement(ElementName:="cliDispatchCentreRID")> Public Property cliDispatchCentreRID() As Integer
        Get
            Return m_cliDispatchCentreRID
        End Get
        Set(ByVal value As Integer)

            m_cliDispatchCentreRID = value
        End Set
    End Property


    ''' <summary>
    ''' Friend, so only code in this assembly can build a client from a ClientsRow. The fields are
    ''' assigned directly, bypassing the setters, so row values never reach ValidateLength, are not
    ''' length-limited here and add nothing to ValidationErrors.
    ''' </summary>
    Friend Sub New(ByVal dr As DispatcherDS.ClientsRow)

        With Me

            ' Read with no null test, unlike every other column below, each of which is guarded by
            ' its Is...Null method.
            .m_cliClientRID = dr.cliClientRID

            ' When the column is null, the guard leaves the field at its initializer value, so a
            ' null string column reads back as String.Empty, not Nothing.
            If Not dr.IscliAccountNumberNull() Then
                .m_cliAccountNumber = dr.cliAccountNumber
            End If

            If Not dr.IscliClientRatingNull() Then
                .m_cliClientRating = dr.cliClientRating
            End If

            If Not dr.IscliClientStatusNull() Then
                .m_cliClientStatus = dr.cliClientStatus
            End If

            If Not dr.IscliCompanyNull() Then
                .m_cliCompany = dr.cliCompany
            End If

            If Not dr.IscliContactFaxNull() Then
                .m_cliContactFax = dr.cliContactFax
            End If

            If Not dr.IscliContactMobileNull() Then
                .m_cliContactMobile = dr.cliContactMobile
            End If

            If Not dr.IscliContactNull() Then
                .m_cliContact = dr.cliContact
            End If

            If Not dr.IscliContactTelNull() Then
                .m_cliContactTel = dr.cliContactTel
            End If

            If Not dr.IscliCountry1Null() Then
                .m_cliCountry1 = dr.cliCountry1
            End If

            If Not dr.IscliCountry2Null() Then
                .m_cliCountry2 = dr.cliCountry2
            End If

            If Not dr.IscliCreditRatingNull() Then
                .m_cliCreditRating = dr.cliCreditRating
            End If

            If Not dr.IscliCurrency1Null() Then
                ' A null currency column leaves 0, so after loading a null and a stored zero look
                ' the same.
                .m_cliCurrency1 = dr.cliCurrency1
            End If

            If Not dr.IscliCurrency2Null() Then
                .m_cliCurrency2 = dr.cliCurrency2
            End If

            If Not dr.IscliCurrency3Null() Then
                .m_cliCurrency3 = dr.cliCurrency3
            End If

            If Not dr.IscliCustomIDNull() Then
                .m_cliCustomID = dr.cliCustomID
            End If

            If Not dr.IscliDate1Null() Then
                ' The row's DateTime is wrapped into the Nullable field; a null column keeps it
                ' Nothing.
                .m_cliDate1 = dr.cliDate1
            End If

            If Not dr.IscliDate2Null() Then
                .m_cliDate2 = dr.cliDate2
            End If

            If Not dr.IscliDate3Null() Then
                .m_cliDate3 = dr.cliDate3
            End If

            If Not dr.IscliDefaultVehicleNull() Then
                .m_cliDefaultVehicle = dr.cliDefaultVehicle
            End If

            If Not dr.IscliDefaultVehicle2Null() Then
                .m_cliDefaultVehicle2 = dr.cliDefaultVehicle2
            End If

            If Not dr.IscliEmailNull() Then
                .m_cliEmail = dr.cliEmail
            End If

            If Not dr.IscliInvoiceAddress1Null() Then
                .m_cliInvoiceAddress1 = dr.cliInvoiceAddress1
            End If

            If Not dr.IscliInvoiceAddress2Null() Then
                .m_cliInvoiceAddress2 = dr.cliInvoiceAddress2
            End If

            If Not dr.IscliInvoiceCityNull() Then
                .m_cliInvoiceCity = dr.cliInvoiceCity
            End If

            If Not dr.IscliLastInvoiceNumberNull() Then
                .m_cliLastInvoiceNumber = dr.cliLastInvoiceNumber
            End If

            If Not dr.IscliMemoNull() Then
                ' The memo is copied whole, as its setter would store it.
                .m_cliMemo = dr.cliMemo
            End If

            If Not dr.IscliPhysicalAddress1Null() Then
                .m_cliPhysicalAddress1 = dr.cliPhysicalAddress1
            End If

            If Not dr.IscliPhysicalAddress2Null() Then
                .m_cliPhysicalAddress2 = dr.cliPhysicalAddress2
            End If

            If Not dr.IscliPhysicalCityNull() Then
                .m_cliPhysicalCity = dr.cliPhysicalCity
            End If

            If Not dr.IscliPostCode1Null() Then
                .m_cliPostCode1 = dr.cliPostCode1
            End If

            If Not dr.IscliPostCode2Null() Then
                .m_cliPostCode2 = dr.cliPostCode2
            End If

            If Not dr.IscliSendEmailNull() Then
                ' A null flag column reads back as False, the same as a stored False.
                .m_cliSendEmail = dr.cliSendEmail
            End If

            If Not dr.IscliSpecialRate1Null() Then
                .m_cliSpecialRate1 = dr.cliSpecialRate1
            End If

            If Not dr.IscliSpecialRate2Null() Then
                .m_cliSpecialRate2 = dr.cliSpecialRate2
            End If

            If Not dr.IscliSpecialRate3Null() Then
                .m_cliSpecialRate3 = dr.cliSpecialRate3
            End If

            If Not dr.IscliState1Null() Then
                .m_cliState1 = dr.cliState1
            End If

            If Not dr.IscliState2Null() Then
                .m_cliState2 = dr.cliState2
            End If

            If Not dr.IscliSuburb1Null() Then
                .m_cliSuburb1 = dr.cliSuburb1
            End If

            If Not dr.IscliSuburb2Null() Then
                .m_cliSuburb2 = dr.cliSuburb2
            End If

            If Not dr.IscliText1Null() Then
                .m_cliText1 = dr.cliText1
            End If

            If Not dr.IscliText2Null() Then
                .m_cliText2 = dr.cliText2
            End If

            If Not dr.IscliText3Null() Then
                .m_cliText3 = dr.cliText3
            End If

            If Not dr.IscliYesNo1Null() Then
                .m_cliYesNo1 = dr.cliYesNo1
            End If

            If Not dr.IscliYesNo2Null() Then
                .m_cliYesNo2 = dr.cliYesNo2
            End If

            If Not dr.IscliYesNo3Null() Then
                .m_cliYesNo3 = dr.cliYesNo3
            End If

            If Not dr.IscliZonRIDNull() Then
                .m_cliZonRID = dr.cliZonRID
            End If

            If Not dr.IscliDispatchCentreRIDNull() Then
                ' A null column keeps the initializer value 1 rather than falling to 0.
                .m_cliDispatchCentreRID = dr.cliDispatchCentreRID
            End If

        End With


    End Sub

End Class
