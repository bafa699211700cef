Imports System.Management

Public Class Processor

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Processor_Info()

    End Sub
    ''' <summary>
    ''' One node per Win32_Processor instance, each with its maker, clock, core and logical
    ''' processor counts, L2 cache and ID as children.
    ''' </summary>
    Public Sub Processor_Info()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_Processor")
        For Each Proc As Management.ManagementObject In objWMIService.Get
            Dim node As TreeNode = treProcessor.Nodes.Add("Processor : " & Proc("Name"))
            node.Nodes.Add("Manufacturer : " & Proc("Manufacturer"))
            ' Units are appended as text, so MaxClockSpeed 2501 shows as "2501 MHz" and
            ' L2CacheSize 512 as "512 KB".
            node.Nodes.Add("Max Clock Speed : " & Proc("MaxClockSpeed") & " MHz")
            node.Nodes.Add("Cores : " & Proc("NumberOfCores"))
            node.Nodes.Add("Logical Processors : " & Proc("NumberOfLogicalProcessors"))
            node.Nodes.Add("L2 Cache Size : " & Proc("L2CacheSize") & " KB")
            node.Nodes.Add("Processor ID : " & Proc("ProcessorId"))
        Next Proc
        treProcessor.ExpandAll()
    End Sub
End Class
