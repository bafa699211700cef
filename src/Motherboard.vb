Imports System.Management

Public Class Motherboard

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Motherboard_Info()

    End Sub
    ''' <summary>
    ''' Lists each Win32_BaseBoard instance with its product as the node text and its maker, serial
    ''' number and version below it.
    ''' </summary>
    Public Sub Motherboard_Info()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_BaseBoard")
        For Each Board As Management.ManagementObject In objWMIService.Get
            Dim node As TreeNode = treMotherboard.Nodes.Add("Motherboard : " & Board("Product"))
            node.Nodes.Add("Manufacturer : " & Board("Manufacturer"))
            node.Nodes.Add("Serial Number : " & Board("SerialNumber"))
            node.Nodes.Add("Version : " & Board("Version"))
        Next Board
        ' The BIOS date comes from Bios rather than from the boards, so it is added once as a
        ' top-level node after them, even when no board was found.
        treMotherboard.Nodes.Add("BIOS Release Date : " & Bios.ReleaseDate.ToString)
        treMotherboard.ExpandAll()
    End Sub
End Class
