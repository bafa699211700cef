' Fills two tree views with the machine's pointing devices and keyboards, queried through WMI,
' with each device as a top-level node holding detail child nodes.
Imports System.Management

Public Class Peripherals


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Peripherals_Mouse()
        Call Peripherals_Keyboard()

    End Sub
    Public Sub Peripherals_Mouse()
        ' i tracks the index of the newest top-level node, which holds only while the tree starts
        ' empty; for example, the second mouse is Nodes(1).
        Dim i As Integer = 0
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_PointingDevice")
        For Each Mouse As Management.ManagementObject In objWMIService.Get
            treMou.Nodes.Add("Mouse : " & Mouse("Caption"))
            treMou.Nodes(i).Nodes.Add("Manufacturer : " & Mouse("Manufacturer"))
            treMou.Nodes(i).Nodes.Add("PNP Device ID : " & Mouse("pnpdeviceid"))

            treMou.ExpandAll()
            treMou.Select()
            i += 1
        Next Mouse
    End Sub
    Public Sub Peripherals_Keyboard()
        ' Keyboards follow the same indexing, with one detail child node per device.
        Dim i As Integer = 0
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_Keyboard")
        For Each Keyboard As Management.ManagementObject In objWMIService.Get
            treKeybrd.Nodes.Add("Keyboard : " & Keyboard("Caption"))
            treKeybrd.Nodes(i).Nodes.Add("PNP Device ID : " & Keyboard("pnpdeviceid"))
            treKeybrd.ExpandAll()
            i += 1
        Next Keyboard
    End Sub
End Class
