Public Class Validation
    ''' <summary>
    ''' Makes sure the program's working folder, named after the product in My Documents, exists,
    ''' creating it when it is missing, and returns its path.
    ''' </summary>
    Public Shared Function ValidateWorkplace() As String
        Dim workplace As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, My.Application.Info.ProductName)
        If Not IO.Directory.Exists(workplace) Then
            IO.Directory.CreateDirectory(workplace)
        End If
        Return workplace
    End Function
End Class
