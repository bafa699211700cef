Public Class Systemd
    ' This class is used to get system info 
    '-------------------------------------------------------------
    Public Shared Function Uptime()
        ' https://stackoverflow.com/questions/24972604/how-to-get-running-time-of-a-system
        ' get up time
        Dim UpTimeMs As Long = Environment.TickCount And &HFFFFFFFFL ' Init uptime to miliseconds, read as the unsigned 32-bit count it is
        ' Rounds to the nearest minute; e.g. 9,000,000 ms gives 150 minutes, shown as "2 hour and
        ' 30 min".
        Dim TotalMin As Integer = Math.Round(UpTimeMs / 1000 / 60) ' Convert into minutes 
        Dim UpHour As Double = Math.Floor(TotalMin / 60) ' Calculate the hour for remainder
        Dim UpMin As Integer = TotalMin Mod 60 ' Rest in min
        ' At exactly 60 minutes or less, only the minute count is shown.
        If TotalMin > 60 Then
            Return UpHour.ToString & " hour and " & UpMin & " min"

        Else
            Return TotalMin.ToString & " min"
        End If

    End Function
    Public Shared Function LastBootUpTime()

        ' Get the LastBootUp Time info
        Dim dtLastBoot As New DateTime()

        Dim mosLBT As New Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        Dim queryCollOS As Management.ManagementObjectCollection = mosLBT.Get()
        Dim moLBT As Management.ManagementObject
        ' Keeps the last instance's value; with no rows the default DateTime is returned.
        For Each moLBT In queryCollOS
            dtLastBoot = Management.ManagementDateTimeConverter.ToDateTime(moLBT("lastbootuptime"))
            moLBT.Dispose()
        Next
        queryCollOS.Dispose()
        mosLBT.Dispose()
        Return dtLastBoot

    End Function

End Class
