Imports System.Management

Public Class Software

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Software_List()

    End Sub
    Public Sub Software_List()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_Product")
        For Each Soft As Management.ManagementObject In objWMIService.Get
            ' CStr keeps each call bound to the String overload even when a property is Nothing.
            Dim item As ListViewItem = lstSoftware.Items.Add(CStr(Soft("Name")))
            item.SubItems.Add(CStr(Soft("Version")))
            item.SubItems.Add(CStr(Soft("Vendor")))
        Next Soft
    End Sub
End Class
