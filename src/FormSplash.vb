Public Class FormSplash
    ''' <summary>
    ''' Called from the thread that builds Form1's pages, while the splash screen runs on its own
    ''' thread, so the text is handed over to the splash screen's thread.
    ''' </summary>
    Public Sub Status(ByVal text As String)
        If InvokeRequired Then
            Invoke(New Action(Of String)(AddressOf Status), text)
        Else
            lblStatus.Text = text
        End If
    End Sub
End Class
