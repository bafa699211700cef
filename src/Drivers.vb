Imports System.Management

Public Class Drivers

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Drivers_List()

    End Sub
    Public Sub Drivers_List()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_SystemDriver")
        For Each Driv As Management.ManagementObject In objWMIService.Get
            ' CStr keeps each call bound to the String overload even when a property is Nothing.
            Dim item As ListViewItem = lstDrivers.Items.Add(CStr(Driv("Name")))
            item.SubItems.Add(CStr(Driv("State")))
            item.SubItems.Add(CStr(Driv("StartMode")))
        Next Driv
    End Sub
End Class
