Imports System.Management

Public Class Battery

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Battery_Info()

    End Sub
    ''' <summary>
    ''' One node per Win32_Battery instance, with its charge, status and run time as children; with
    ''' no battery the tree stays empty.
    ''' </summary>
    Public Sub Battery_Info()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_Battery")
        For Each Batt As Management.ManagementObject In objWMIService.Get
            ' A property that WMI leaves null shows as empty text after its label, since & treats
            ' Nothing as an empty string.
            Dim node As TreeNode = treBattery.Nodes.Add("Battery : " & Batt("Name"))
            node.Nodes.Add("Charge Remaining : " & Batt("EstimatedChargeRemaining") & " %")
            node.Nodes.Add("Status : " & Batt("Status"))
            node.Nodes.Add("Estimated Run Time : " & Batt("EstimatedRunTime") & " minutes")
        Next Batt
        treBattery.ExpandAll()
    End Sub
End Class
