' Lists running processes in a ListView by querying WMI's Win32_Process class, and ends the ones
' the user selects. EnumerateProcess fills each row with the process caption, then ProcessId and
' PageFileUsage as sub-items, so sub-item 1 of a row holds the id. EndProcess reads that id back
' from the selected rows, finds the matching WMI entry and kills it through System.Diagnostics.
' Every kill path then calls EnumerateProcess again, so the list shows what is still running.
Imports System.Management

Public Class Processe

    Public Sub New()
        InitializeComponent()
        GetProcesses()
    End Sub

    Public Shared Function EnumerateProcess(ByVal lstProName As ListView)
        Dim searcher As ManagementObjectSearcher
        ' Clearing first keeps index i in step with the rows added below, so Items(i) is always
        ' the row just added.
        lstProName.Items.Clear()
        Try
            Dim RetrieveData As ManagementObjectCollection
            Dim Retrieved As ManagementObject
            Dim Query As String = "SELECT * FROM Win32_Process"
            Dim i As Integer = 0

            searcher = New ManagementObjectSearcher("root\CIMV2", Query)
            RetrieveData = searcher.Get()

            For Each Retrieved In RetrieveData
                lstProName.Items.Add(Retrieved("Caption"))
                ' Sub-item order matters: EndProcess reads SubItems(1) as the process id, because
                ' the caption itself is SubItems(0).
                lstProName.Items(i).SubItems.Add(Retrieved("ProcessId"))
                lstProName.Items(i).SubItems.Add(Retrieved("PageFileUsage"))

                i += 1
            Next
        Catch e As System.Management.ManagementException
            ' Only WMI query failures are reported here, and rows added before the failure stay in
            ' the list.
            MessageBox.Show("An error occurred while querying for WMI data: " & e.Message)
        End Try

        Return Nothing
    End Function

    Public Shared Function EndProcess(ByVal lstprocesse As ListView)
        ' Each selected row runs its own full Win32_Process query, so three selected rows mean
        ' three scans of every process.
        For a As Integer = 0 To lstprocesse.SelectedItems.Count - 1
            Dim selectedName = lstprocesse.SelectedItems(a).Text
            Dim selectedId = lstprocesse.SelectedItems(a).SubItems(1).Text
            Try
                Dim searcher As ManagementObjectSearcher
                Dim RetrieveData As ManagementObjectCollection
                Dim retrieved As ManagementObject
                Dim Query As String = "SELECT * FROM Win32_Process"

                searcher = New ManagementObjectSearcher("root\CIMV2", Query)
                RetrieveData = searcher.Get()

                For Each retrieved In RetrieveData
                    Try

                        Dim caption = retrieved("Caption")
                        Dim id = retrieved("ProcessId")

                        ' Matching is by Caption and ProcessId, so only the selected row's process is
                        ' ended, not every running process sharing its name.
                        If caption = selectedName And id.ToString = selectedId Then
                            ' The id was compared as text because the row stores it as a string,
                            ' so a row reading "4120" matches a WMI ProcessId of 4120.
                            Dim p = System.Diagnostics.Process.GetProcessById(id)
                            Try
                                p.Kill()
                            Catch ex As Exception
                                ' A failed kill shows a message and the scan goes on with the
                                ' remaining entries.
                                MsgBox("Sorry Process Cannot be ended")
                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                Next

            Catch e As System.Management.ManagementException
                MessageBox.Show("An error occurred while querying for WMI data: " & e.Message)
            End Try
        Next

        Return Nothing
    End Function

    Public Function DoubleClickEndProcess(ByVal lstprocess As ListView)
        ' The process is ended only on a Yes answer; No leaves both the list and the processes
        ' untouched.
        Dim answer As MsgBoxResult = MsgBox("Are You Sure you want to end this process", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
        If answer = MsgBoxResult.Yes Then
            'Kill process
            EndProcess(lstproc)
            EnumerateProcess(lstproc)
        End If

        Return Nothing
    End Function

    Private Sub GetProcesses()
        EnumerateProcess(lstproc)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Ending runs before re-enumeration, since EnumerateProcess clears the list and would drop
        ' the selection that EndProcess reads.
        EndProcess(lstproc)
        EnumerateProcess(lstproc)
    End Sub

    Private Sub lstproc_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstproc.DoubleClick
        DoubleClickEndProcess(lstproc)
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        GetProcesses()
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        ' The icon grows from 16 to 19 pixels and the label appears on hover; MouseLeave restores
        ' both.
        PictureBox4.Width = 19
        PictureBox4.Height = 19
        lblreftooltip.Visible = True
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Width = 16
        PictureBox4.Height = 16
        lblreftooltip.Visible = False
    End Sub
End Class
