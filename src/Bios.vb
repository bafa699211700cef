Public Class Bios
    '---------------------------------------------------------------
    Public Shared Function ReleaseDate()
        Dim dtReleaseDate As New DateTime

        'Retrieve BIOS Release Date
        Dim ot As New Management.ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
        Dim ct As Management.ManagementObjectCollection = ot.Get()
        Dim mo As Management.ManagementObject
        ' Only the last returned instance's date survives; if none come back, the default DateTime
        ' is returned.
        For Each mo In ct
            dtReleaseDate = Management.ManagementDateTimeConverter.ToDateTime(mo("releasedate"))
            mo.Dispose()
        Next
        ct.Dispose()
        ot.Dispose()
        Return dtReleaseDate
    End Function
End Class
