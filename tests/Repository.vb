''' <summary>
''' What the tests share: the WMI repository a test writes, the program's own settings, and a
''' user's click that lets the program's timers run.
''' </summary>
<SetUpFixture>
Public Class Repository
    Friend Shared ReadOnly Settings As Sys_Information_7._0.My.MySettings = Sys_Information_7._0.My.MySettings.Default

    ''' <summary>No test reaches the web: both addresses point at a closed port of this machine.</summary>
    <OneTimeSetUp>
    Public Sub PointAtThisMachine()
        UseWeb("http://127.0.0.1:1/")
    End Sub

    Public Shared Sub UseWeb(ByVal site As String)
        Settings("InternetCheckUrl") = site
        Settings("IPAddressUrl") = site & "n09230945.asp"
    End Sub

    ''' <summary>Writes the machine that the stand-in of System.Management answers from.</summary>
    Public Shared Sub Use(ByVal machine As XElement)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "wmi-test.xml")
        machine.Save(path)
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", path)
    End Sub

    ''' <summary>Runs the action on a system of this version: Mono keeps Environment.OSVersion in Environment.os.</summary>
    Public Shared Sub OnVersion(ByVal version As Version, ByVal action As Action)
        Dim field = GetType(Environment).GetField("os", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
        Dim real = Environment.OSVersion
        field.SetValue(Nothing, New System.OperatingSystem(real.Platform, version))
        Try
            action()
        Finally
            field.SetValue(Nothing, real)
        End Try
    End Sub

    Public Shared Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the message loop, for five seconds at most, until the condition holds.</summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until = Now.AddSeconds(5)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return condition()
    End Function

    ''' <summary>A tree's nodes, each child indented under its parent.</summary>
    Public Shared Function Lines(ByVal tree As TreeView) As List(Of String)
        Dim all As New List(Of String)
        For Each node As TreeNode In tree.Nodes
            all.Add(node.Text)
            For Each child As TreeNode In node.Nodes
                all.Add("  " & child.Text)
            Next
        Next
        Return all
    End Function
End Class
