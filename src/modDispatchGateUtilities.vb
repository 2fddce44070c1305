''' <summary>
''' Time and text helpers. The date functions rebuild the current or given DateTime from its parts,
''' which drops fractional seconds, and also the seconds or the time of day where their names say
''' so. FormatMax formats a message with the invariant culture, then cuts it to a length limit.
''' </summary>
Friend Module modDispatchGateUtilities

    Friend Function DateNow() As DateTime
        Dim current As DateTime = DateTime.Now
        Return New DateTime(current.Year, current.Month, current.Day, current.Hour, current.Minute, current.Second)
    End Function

    Friend Function DateNowZeroSeconds() As DateTime
        Dim current As DateTime = DateTime.Now
        Return New DateTime(current.Year, current.Month, current.Day, current.Hour, current.Minute, 0)
    End Function

    Friend Function DateToday() As DateTime
        Dim current As DateTime = DateTime.Now
        Return New DateTime(current.Year, current.Month, current.Day)
    End Function

    Friend Function DateStripMilliseconds(ByVal dt As DateTime) As DateTime
        Return New DateTime(dt.Year, dt.Month, dt.Day, dt.Hour, dt.Minute, dt.Second)
    End Function

    ''' <summary>
    ''' Returns an empty string when text is Nothing or maxLength is zero or less. Otherwise a
    ''' formatted result longer than the limit is cut, so a 12-character result with maxLength 10
    ''' keeps its first 10 characters.
    ''' </summary>
    Friend Function FormatMax(ByVal text As String, ByVal maxLength As Integer, ByVal ParamArray args() As Object) As String
        Dim ret As String = String.Empty

        If Not text Is Nothing AndAlso maxLength > 0 Then
            ret = String.Format(System.Globalization.CultureInfo.InvariantCulture(), text, args)

            If ret.Length > maxLength Then
                ret = ret.Substring(0, maxLength)
            End If
        End If

        Return ret
    End Function

End Module
