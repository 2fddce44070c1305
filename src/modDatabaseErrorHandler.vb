' Decides whether a failed database operation should be retried, and logs the reason either way.
' Callers catch an exception and pass it to HandledException with their method name and a running
' attempt count, then retry when it returns True; by then the function has already slept for a
' random delay. Concurrency exceptions, and OLE DB errors whose first SQLState is in a fixed list,
' earn a retry until the count passes MAX_RETRY_COUNT. Every other exception, a null one, or a
' failure inside the handler itself returns False.
Option Explicit On
Option Strict On

Imports System.Math
Imports System.Reflection
Imports System.Data
Imports System.Data.OleDb
Imports System.Threading

Module modDatabaseErrorHandler

    ''' <summary>
    ''' Attempt counts up to and including this value still get a retry, so a count of 6 makes
    ''' either retry branch return False.
    ''' </summary>
    Private Const MAX_RETRY_COUNT As Integer = 5

    ''' <summary>
    ''' Returns True only after it has slept, so the caller can go straight into its next attempt;
    ''' the caller owns errorCount and is expected to raise it on each call.
    ''' </summary>
    Friend Function HandledException(ByVal exc As Exception, ByVal methodName As String, ByVal errorCount As Integer) As Boolean

        If exc IsNot Nothing Then

            Dim random As New Random()
            ' Matching is on the full type name, so only an exact DBConcurrencyException or
            ' OleDbException reaches a retry branch, and subclasses of either fall to Case Else.
            Dim exceptionTypeName As String = exc.GetType().ToString()

            Try

                Select Case exceptionTypeName

                    Case GetType(DBConcurrencyException).ToString()

                        If errorCount > MAX_RETRY_COUNT Then
                            DispatchGateJobLogging.LogMessage("Too many re-attempts to update record again after concurrency exception caught ({0})", DispatchGateJobLogging.LogSeverity.Report, methodName)

                            Dim ex As DBConcurrencyException = TryCast(exc, DBConcurrencyException)

                            If ex IsNot Nothing Then
                                DispatchGateJobLogging.LogMessage("[{1}] ({0})", DispatchGateJobLogging.LogSeverity.Report, methodName, ex.Message)
                            End If

                            Return False
                        Else

                            ' The upper bound of Random.Next is exclusive, so for errorCount 2 the
                            ' delay is 250 to 999 ms, and the window widens by 250 ms per attempt.
                            Dim sleepTime As Integer = random.Next(250, 250 * errorCount + 500)

                            DispatchGateJobLogging.LogMessage("A concurrency exception caught updating record, sleeping [{1}]ms error count [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, methodName, sleepTime, errorCount)

                            ' sleep for a bit
                            Thread.Sleep(sleepTime)

                            Return True

                        End If

                    Case GetType(OleDbException).ToString()

                        Dim ex As OleDbException = TryCast(exc, OleDbException)

                        If ex IsNot Nothing Then

                            If (ex.Errors.Count > 0) Then

                                DispatchGateJobLogging.LogMessage("Exception was caught [{1}] ({0})", DispatchGateJobLogging.LogSeverity.Information, methodName, ex.Message)
                                DispatchGateJobLogging.LogMessage("Native error [{1}] SQLState [{2}] Message [{3}] ({0})", DispatchGateJobLogging.LogSeverity.Information, methodName, ex.Errors(0).NativeError, ex.Errors(0).SQLState, ex.Errors(0).Message)

                                ' Only the first entry in the Errors collection decides the
                                ' branch, and no later entry is logged.
                                Select Case ex.Errors(0).SQLState

                                    ' The retry delay in this branch runs from 100 ms up to, but
                                    ' not including, 250 * errorCount ms, so 100 to 499 ms for
                                    ' errorCount 2. A count below 1 puts the upper bound under
                                    ' 100, Random.Next throws, and the outer Catch turns that into
                                    ' False.
                                    Case "3006", _
                                         "3008", _
                                         "3009", _
                                         "3027", _
                                         "3046", _
                                         "3158", _
                                         "3186", _
                                         "3187", _
                                         "3188", _
                                         "3189", _
                                         "3202", _
                                         "3211", _
                                         "3212", _
                                         "3218", _
                                         "3260", _
                                         "3261", _
                                         "3262", _
                                         "3330", _
                                         "3624", _
                                         "3733", _
                                         "3734"

                                        ' these are all file in use / locked exceptions, lets sleep for a bit and have another try

                                        If errorCount > MAX_RETRY_COUNT Then
                                            DispatchGateJobLogging.LogMessage("Too many re-attempts to update record again after locking exception caught ({0})", DispatchGateJobLogging.LogSeverity.Report, methodName)

                                            Return False
                                        Else

                                            ' sleep for at least 100ms and maxium error count * 250ms 
                                            Dim sleepTime As Integer = random.Next(100, 250 * errorCount)

                                            DispatchGateJobLogging.LogMessage("A locking exception caught updating record, sleeping [{1}]ms error count [{2}] ({0})", DispatchGateJobLogging.LogSeverity.Information, methodName, sleepTime, errorCount)

                                            'sleep for a little bit
                                            Thread.Sleep(sleepTime)

                                            Return True

                                        End If

                                    Case Else

                                        ' A SQLState outside the list ends the attempt at once,
                                        ' whatever errorCount is.
                                        DispatchGateJobLogging.LogMessage("Non locking exception caught returning failed result ({0})", DispatchGateJobLogging.LogSeverity.Report, methodName)

                                        Return False

                                End Select

                            Else

                                ' An OleDbException with an empty Errors collection has no
                                ' SQLState to test, so it is never retried.
                                DispatchGateJobLogging.LogMessage("Exception was caught [{1}] no available native error code ({0})", DispatchGateJobLogging.LogSeverity.Report, methodName, ex.Message)

                                Return False
                            End If

                        Else

                            DispatchGateJobLogging.LogMessage("Exception was caught [{1}] unable to convert to OleDbException ({0})", DispatchGateJobLogging.LogSeverity.Report, methodName, ex.Message)

                            Return False

                        End If

                    Case Else

                        ' Every other exception type is logged with its full type name and is not
                        ' retried.
                        DispatchGateJobLogging.LogMessage("Exception of type [{1} - {2}] caught ({0})", DispatchGateJobLogging.LogSeverity.Report, methodName, exceptionTypeName, exc.Message)

                        Return False

                End Select

            Catch ex As Exception

                ' An exception thrown while classifying or logging is reported under this
                ' function's own name, with the caller's name as the second argument. It also
                ' returns False, so the caller stops retrying.
                DispatchGateJobLogging.LogMessage("Unexpect exception occurred [{1} - {2}] was the calling method ({0})", DispatchGateJobLogging.LogSeverity.Report, MethodInfo.GetCurrentMethod().Name, methodName, ex.Message)

                Return False

            End Try

        Else

            DispatchGateJobLogging.LogMessage("Handled exception called from [{1}] but exception was nothing ({0})", DispatchGateJobLogging.LogSeverity.Report, MethodInfo.GetCurrentMethod().Name, methodName)

        End If

        ' Only reached when exc is Nothing, because every branch inside the Try returns.
        Return False

    End Function

End Module
