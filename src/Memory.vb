Imports System.Management

Public Class Memory

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Memory_Info()

    End Sub
    Public Sub Memory_Info()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_PhysicalMemory")
        For Each Mem As Management.ManagementObject In objWMIService.Get
            Dim node As TreeNode = treMemory.Nodes.Add("Memory : " & Mem("BankLabel"))
            node.Nodes.Add("Capacity : " & Math.Round(Mem("Capacity") / 1024 / 1024, 0) & " MB")
            node.Nodes.Add("Speed : " & Mem("Speed") & " MHz")
            node.Nodes.Add("Manufacturer : " & Mem("Manufacturer"))
        Next Mem
        treMemory.ExpandAll()
    End Sub
End Class
