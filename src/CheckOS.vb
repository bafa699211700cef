Public Class CheckOs


    ' Function to verify which OS the user uses
    ' ----------------------------------------------------------
    Public Shared Function CheckUsingVersionNumber(ByVal simg As PictureBox)
        ' This function read the version number for OS and apply the logo according to the result 
        'Retrieve os version number
        Dim ver As Version
        ver = Environment.OSVersion.Version
        'Verify version number
        If ver >= New Version(6, 1, 7600) Then
            simg.Image = My.Resources.win7_logo
            Return "7"
        ElseIf ver >= New Version(6, 0) Then
            simg.Image = My.Resources.windows_vista_logo
            Return "vista"
        ElseIf ver >= New Version(5, 1) Then
            simg.Image = My.Resources.Windows_XP_Logo
            Return "xp"
        ElseIf ver >= New Version(5, 0) Then
            simg.Image = My.Resources.windows_2000_logo
            Return "2000"

        Else
            ' Below "5.0" the picture box keeps its current image.
            Return Nothing
        End If
    End Function
End Class
