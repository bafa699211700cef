''' <summary>
''' Reads the BIOS release date through a WMI Win32_BIOS query, converting its DMTF-formatted string
''' to a DateTime.
''' </summary>
Public Class Bios
    '---------------------------------------------------------------
    Public Shared Function ReleaseDate()
        ' Returned unchanged as the default DateTime if the query yields no rows.
        Dim dtReleaseDate As New DateTime

        'Retrieve BIOS Release Date
        Dim searcher As New Management.ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
        Dim bioses As Management.ManagementObjectCollection = searcher.Get()
        Dim mo As Management.ManagementObject
        For Each mo In bioses
            ' With several BIOS entries, each overwrites the previous one, so the last date wins.
            dtReleaseDate = Management.ManagementDateTimeConverter.ToDateTime(mo("releasedate"))
            mo.Dispose()
        Next
        bioses.Dispose()
        searcher.Dispose()
        Return dtReleaseDate
    End Function
End Class
