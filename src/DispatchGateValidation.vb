' Collects validation messages per property name and renders them as text. ValidateLength returns
' the value cut to the maximum length and records an error when it cuts. AddValidationError joins
' further messages for the same property with "; ". ToString then writes one "name: messages" line
' per property.
Imports System.Text
Imports System.Globalization

''' Provides validation functionality for header and detail import jobs
Friend Class DispatchGateValidation

    Private Property ValidationList As Dictionary(Of String, String)

    Public Sub New()
        ValidationList = New Dictionary(Of String, String)()
    End Sub

    Public Overrides Function ToString() As String

        Dim validationBuilder As New StringBuilder()

        For Each key As String In ValidationList.Keys
            validationBuilder.AppendLine(key & ": " & ValidationList(key))
        Next

        Return validationBuilder.ToString

    End Function

    Friend Sub AddValidationError(ByVal propertyName As String, ByVal message As String)
        If ValidationList.ContainsKey(propertyName) Then
            ' we need to append this value
            Dim exists As String = ValidationList(propertyName)
            ' The check is a substring test on the joined text, so "too long" is skipped once
            ' "value too long" is stored.
            If Not exists.Contains(message) Then
                ValidationList(propertyName) &= "; " & message
            End If
        Else
            ValidationList.Add(propertyName, message)
        End If


    End Sub

    ''' <summary>
    ''' Validates the length of text.
    ''' </summary>
    ''' <param name="propertyName">Property Name</param>
    ''' <param name="value">String value.</param>
    ''' <param name="maxLength">Maximum field length.</param>
    ''' <returns>Validated string value.</returns>
    Friend Function ValidateLength(ByVal propertyName As String, ByVal value As String, maxLength As Integer) As String

        Dim error_message As String = String.Empty
        Dim truncated As String = value

        If (value IsNot Nothing) Then
            ' Null comes back unchanged and no error is recorded. For example, "ABCDE" with
            ' maxLength 3 returns "ABC", and the error message quotes the full original.
            If (value.Length > maxLength) Then
                truncated = value.Substring(0, maxLength)

                error_message = String.Format(CultureInfo.InvariantCulture,
                                              "{0} has a maximum length of {1} chars value of ""{2}"" was truncated",
                                              propertyName, maxLength, value)

                Me.AddValidationError(propertyName, error_message)
            End If
        End If

        Return truncated
    End Function

End Class
