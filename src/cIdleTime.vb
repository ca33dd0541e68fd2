Imports System.Runtime.InteropServices

Public Class cIdleTime

    ''' <summary>
    ''' Obtain the last input time in system ticks
    ''' </summary>
    ''' <param name="plii">Reference to the structure which receives the tick count of when the last input event was received</param>
    ''' <returns>True if retrieving the time succeeded or False if it failed</returns>
    Private Declare Function GetLastInputInfo Lib "user32.dll" (ByRef plii As LASTINPUTINFO) As Boolean

    ''' <summary>
    ''' Holds the tick count of when the last input event was received
    ''' </summary>
    Public Structure LASTINPUTINFO

        ''' <summary>
        ''' Size of the structure in bytes
        ''' </summary>
        Public cbSize As Int32

        ''' <summary>
        ''' Tick count of when the last input event was received
        ''' </summary>
        Public dwTime As Int32
    End Structure

    ''' <summary>
    ''' Retrieve the length of time the system has been idle.  This is calculated by subtracting the tick count of when the last input event was received from the current tick count of the system
    ''' </summary>
    ''' <returns>
    ''' TimeSpan of the length of time the system has been idle
    ''' </returns>
    Public Function GetInactiveTime() As TimeSpan?
        'Create a LASTINPUTINFO object
        Dim lInputInfo As New LASTINPUTINFO()
        ' GetLastInputInfo requires cbSize to hold the structure size before the call; with two
        ' Int32 fields this is 8 bytes.
        lInputInfo.cbSize = Marshal.SizeOf(lInputInfo)

        'Get the time LastInputInfo from the system
        Dim ret As Boolean
        Try
            ret = GetLastInputInfo(lInputInfo)
        Catch ex As TypeLoadException
            ' No user32 or no GetLastInputInfo in it (Mono off Windows): the call counts as failed.
        End Try
        If ret Then
            ' Both counts are milliseconds since system start, so a TickCount of 90000 with dwTime
            ' 60000 gives 30 seconds idle.
            Return TimeSpan.FromMilliseconds(Environment.TickCount - lInputInfo.dwTime)
        Else
            ' A failed call returns a TimeSpan? with no value, so callers must check HasValue.
            Return New Nullable(Of TimeSpan)()
        End If
    End Function
End Class
