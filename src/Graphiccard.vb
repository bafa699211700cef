Imports System.Management

Public Class Graphiccard

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Graphiccard_Info()

    End Sub
    ''' <summary>
    ''' Builds one node per Win32_VideoController instance, with its RAM, driver, video processor,
    ''' resolution and refresh rate as children.
    ''' </summary>
    Public Sub Graphiccard_Info()
        Dim objWMIService As New Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_VideoController")
        For Each Video As Management.ManagementObject In objWMIService.Get
            Dim node As TreeNode = treGraphic.Nodes.Add("Graphic Card : " & Video("Name"))
            ' AdapterRAM is in bytes, so dividing by 1024 twice and rounding gives megabytes:
            ' 2147483648 becomes 2048 MB.
            node.Nodes.Add("Adapter RAM : " & Math.Round(Video("AdapterRAM") / 1024 / 1024, 0) & " MB")
            node.Nodes.Add("Driver Version : " & Video("DriverVersion"))
            node.Nodes.Add("Video Processor : " & Video("VideoProcessor"))
            ' The horizontal value comes first, so 1366 and 768 read "1366 x 768".
            node.Nodes.Add("Resolution : " & Video("CurrentHorizontalResolution") & " x " & Video("CurrentVerticalResolution"))
            node.Nodes.Add("Refresh Rate : " & Video("CurrentRefreshRate") & " Hz")
        Next Video
        treGraphic.ExpandAll()
    End Sub
End Class
