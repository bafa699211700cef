Imports System.Management

Public Class OperatingSystem

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call OperatingSystem_Info()

    End Sub
    ''' <summary>
    ''' Fills treOS with one node per Win32_OperatingSystem instance, with its details as children,
    ''' then adds the boot time at the top level.
    ''' </summary>
    Public Sub OperatingSystem_Info()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_OperatingSystem")
        For Each OpSys As Management.ManagementObject In objWMIService.Get
            Dim node As TreeNode = treOS.Nodes.Add("Operating System : " & OpSys("Caption"))
            node.Nodes.Add("Version : " & OpSys("Version"))
            node.Nodes.Add("Build Number : " & OpSys("BuildNumber"))
            node.Nodes.Add("Service Pack : " & OpSys("CSDVersion"))
            node.Nodes.Add("Architecture : " & OpSys("OSArchitecture"))
            node.Nodes.Add("Manufacturer : " & OpSys("Manufacturer"))
            node.Nodes.Add("Registered User : " & OpSys("RegisteredUser"))
            ' InstallDate is a DMTF datetime string; the converter applies its UTC offset, so a
            ' +060 suffix means UTC+1, and the result is shown in the machine's own zone.
            node.Nodes.Add("Install Date : " & Management.ManagementDateTimeConverter.ToDateTime(OpSys("InstallDate")).ToString)
            node.Nodes.Add("Windows Directory : " & OpSys("WindowsDirectory"))
        Next OpSys
        ' The boot time is read outside the loop, so it appears once however many instances there
        ' are.
        treOS.Nodes.Add("Last Boot Up Time : " & Systemd.LastBootUpTime.ToString)
        treOS.ExpandAll()
    End Sub
End Class
