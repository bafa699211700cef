Imports System.Management

Public Class StorageDevices

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call StorageDevices_Disks()

    End Sub
    ''' <summary>
    ''' One node per Win32_DiskDrive instance, with its size, interface type and partition count
    ''' below it.
    ''' </summary>
    Public Sub StorageDevices_Disks()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_DiskDrive")
        For Each Disk As Management.ManagementObject In objWMIService.Get
            Dim node As TreeNode = treStorage.Nodes.Add("Disk : " & Disk("Caption"))
            ' Size is in bytes and is divided by 1024 three times, so 500107862016 bytes rounds to
            ' 466 GBytes.
            node.Nodes.Add("Size : " & Math.Round((Disk("Size") / 1024) / 1024 / 1024, 0) & " GBytes")
            node.Nodes.Add("Interface Type : " & Disk("InterfaceType"))
            node.Nodes.Add("Partitions : " & Disk("Partitions"))
        Next Disk
        treStorage.ExpandAll()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show is modeless, so this page stays usable while the advanced view is open.
        HarddiskAdvanced.Show()
    End Sub
End Class
