Public Class Dialog1

    ''' <summary>
    ''' The report is made anew each time the dialog opens, from the section flags that the
    ''' Settings page has just written.
    ''' </summary>
    Private Sub Dialog1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            txtReport.Text = CreateReport()
        End If
    End Sub

    ''' <summary>
    ''' For each section whose flag is "1", in the order of the Settings page's check boxes, a
    ''' heading with the check box's text, then every property of each instance of its WMI classes.
    ''' </summary>
    Public Shared Function CreateReport() As String
        Dim sections()() As String = {
            New String() {Settings.chedgra, "Graphic Card", "Win32_VideoController"},
            New String() {Settings.chedperi, "Peripherals", "Win32_PointingDevice", "Win32_Keyboard"},
            New String() {Settings.chedrm, "RAM", "Win32_PhysicalMemory"},
            New String() {Settings.chedmother, "Motherboard", "Win32_BaseBoard"},
            New String() {Settings.chedos, "Operating System", "Win32_OperatingSystem"},
            New String() {Settings.chedproce, "Processor", "Win32_Processor"},
            New String() {Settings.chedpart, "Disk Partitions", "Win32_DiskPartition"},
            New String() {Settings.chedstor, "Storage Devices", "Win32_DiskDrive"},
            New String() {Settings.chedsoft, "Software", "Win32_Product"},
            New String() {Settings.chedpro, "Processes", "Win32_Process"},
            New String() {Settings.cheddri, "Drivers", "Win32_SystemDriver"}}
        Dim report As New System.Text.StringBuilder
        For Each section In sections
            If section(0) = "1" Then
                report.AppendLine(section(1))
                report.AppendLine()
                For c As Integer = 2 To section.Length - 1
                    For Each mo As Management.ManagementObject In New Management.ManagementObjectSearcher("SELECT * FROM " & section(c)).Get()
                        For Each prop As Management.PropertyData In mo.Properties
                            report.AppendLine(prop.Name & " : " & prop.Value)
                        Next
                        report.AppendLine()
                    Next
                Next
            End If
        Next
        Return report.ToString
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        IO.File.WriteAllText(IO.Path.Combine(Validation.ValidateWorkplace(), "Report.txt"), txtReport.Text)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
