''' <summary>
''' Shows a summary of the machine. The constructor fills the labels once through LoadOverview. The
''' three timers it enables then keep uptime, CPU load and memory use current. Internet status and
''' the public IP come from two web requests: at load they run on the UI thread only when
''' CheIntStatusOnStart is "0", and a click on PictureBox4 repeats them on the BGWRInternet worker,
''' whose DoWork hands a two-element array to RunWorkerCompleted. Several labels forward their
''' clicks to handlers on Form1.
''' </summary>
Public Class Overview

    Private objWMi As New clsWMI
    ''' <summary>
    ''' Returns the text "Connected" when any response to InternetCheckUrl arrives, and "Not
    ''' Connected" on any exception, such as a timeout or an HTTP error status. Callers compare
    ''' against these exact strings, so changing them breaks LoadOverview and RunWorkerCompleted.
    ''' The Uri is built outside the Try, so an invalid URL setting throws to the caller.
    ''' </summary>
    Public Shared Function IsConnectionAvailable()
        ' Just a fast request to the check address.
        Dim objUrl As New System.Uri(My.Settings.InternetCheckUrl)
        Dim objWebReq As System.Net.WebRequest = System.Net.WebRequest.Create(objUrl)
        Try
            ' Only whether GetResponse throws matters; closing the response releases the
            ' connection.
            objWebReq.GetResponse.Close()
            Return "Connected"
        Catch ex As Exception
            Return "Not Connected"
        End Try
    End Function

    ''' <summary>
    ''' Returns the downloaded body of IPAddressUrl unchanged, with no trimming or parsing; a
    ''' network failure throws out of this method.
    ''' </summary>
    Public Shared Function GetIPAddress()
        Dim wc As New Net.WebClient
        Return wc.DownloadString(My.Settings.IPAddressUrl)
    End Function

    Public Sub russian()
        Dim ru As Boolean = False
        If ru = True Then
            lblover1.Text = "Посмотреть обзор о вашем компьютере"
            lbloveroper.Text = "Операционная система"
            lblovermanufa.Text = "Производитель:"
            lblovermtherundpro.Text = "Материнская плата и процессор"
            lblovermomanu.Text = "Производитель:"
            lblovermomo.Text = "Модель:"
            lbloverpro.Text = "Процессор:"
            lblovermis.Text = "смешанный"
            lbloverlstbtupdt.Text = "Последний Boot Up дата:"
            lbloversysuptm.Text = "период работоспособности : "
            lbloverinter.Text = "интернет : "
            lbloverexternip.Text = "IP адрес : "

        End If
    End Sub
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadOverview()
        russian()
    End Sub
    ''' <summary>
    ''' Rewritten on each tmrsysuptm tick, so it holds the latest Systemd.Uptime text, or Nothing
    ''' before the first tick.
    ''' </summary>
    Public Shared uptime As String

    Public Sub LoadOverview()

        tmrsysuptm.Enabled = True
        lblOSEdition.Text = My.Computer.Info.OSFullName & " (Build " & objWMi.OperBuildNum & ")"
        lblOSManufac.Text = objWMi.OperManufac

        ' An empty service pack hides both the value and its caption Label4 rather than showing a
        ' blank line.
        If objWMi.OperServicePack <> "" Then
            lblOsServicePck.Text = objWMi.OperServicePack
        Else
            lblOsServicePck.Visible = False
            Label4.Visible = False
        End If
        lblMoManu.Text = objWMi.MoManufact
        lblMoModel.Text = objWMi.MoProduct
        lblprocessornm.Text = objWMi.ProcessorName

        ' Filled here so the label has a value before the first tmrsysuptm tick replaces it.
        lblSysUptime.Text = Systemd.Uptime
        lblSysBootUpDt.Text = Systemd.LastBootUpTime.ToString

        CheckOs.CheckUsingVersionNumber(PictureBox2)

        'Check Connection

        If My.Settings.CheIntStatusOnStart = "0" Then
            FormSplash.Status("Checking Internet Status...")
            ' Runs synchronously inside the constructor, so a slow request delays the form's
            ' display.
            lblInternet.Text = IsConnectionAvailable()
            ' The IP lookup is made only after a successful connection check, which is asked once.
            If lblInternet.Text = "Connected" Then
                lblIPAddress.Text = GetIPAddress()
            Else
                lblIPAddress.Text = "Not Connected to Internet"
            End If
        Else
            lblInternet.Text = "No Information"
            lblIPAddress.Text = "No Information"
        End If

        ' The CPU and memory timers start only after the connection check above has returned.
        tmrCPU.Enabled = True
        tmrRM.Enabled = True


    End Sub

    Private Sub tmrsysuptm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrsysuptm.Tick
        lblSysUptime.Text = Systemd.Uptime
        uptime = Systemd.Uptime
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        lblInternet.Text = "Refreshing..."
        lblIPAddress.Text = "Refreshing..."
        BGWRInternet.RunWorkerAsync()
        ' Re-enabled in RunWorkerCompleted, so a second click cannot call RunWorkerAsync while the
        ' worker is still busy.
        PictureBox4.Enabled = False
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        ' Grows the icon from 16 to 19 pixels on hover; MouseLeave restores 16.
        PictureBox4.Width = 19
        PictureBox4.Height = 19
        lblreftooltip.Visible = True
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Width = 16
        PictureBox4.Height = 16
        lblreftooltip.Visible = False
    End Sub

    ''' <summary>
    ''' Both requests run here, off the UI thread; the IP lookup only after a successful check.
    ''' </summary>
    Private Sub BGWRInternet_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BGWRInternet.DoWork
        Dim status = IsConnectionAvailable()
        ' Index 0 holds the status text and index 1 holds the IP text or Nothing;
        ' RunWorkerCompleted reads them by these positions.
        e.Result = New Object() {status, If(status = "Connected", GetIPAddress(), Nothing)}
    End Sub

    Private Sub BGWRInternet_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BGWRInternet.ProgressChanged
        lblInternet.Text = "Checking Internet Connection"
    End Sub

    ''' <summary>
    ''' This runs on the UI thread, so it can set the labels directly, from the worker's results.
    ''' </summary>
    Private Sub BGWRInternet_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BGWRInternet.RunWorkerCompleted
        lblInternet.Text = e.Result(0)
        ' Only the exact "Connected" status shows the IP; any other status shows the fixed message
        ' instead.
        If e.Result(0) = "Connected" Then
            lblIPAddress.Text = e.Result(1)
        Else
            lblIPAddress.Text = "Not Connected to the internet"
        End If
        PictureBox4.Enabled = True
    End Sub

    Private Sub lbloveroper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbloveroper.Click
        ' Calls Form1's button handler directly, passing Nothing for both sender and event
        ' arguments.
        Form1.bttnOpersys_Click(Nothing, Nothing)
    End Sub

    Private Sub lblovermtherundpro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblovermtherundpro.Click
        Form1.bttnMotherbrd_Click(Nothing, Nothing)
    End Sub

    Private Sub tmrCPU_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCPU.Tick
        ' The reading is converted to the bar's Integer Value with rounding, so 37.6 shows as 38
        ' %.
        ProgressBar2.Value = perCPU.NextValue
        lblproper.Text = ProgressBar2.Value.ToString & " %"
    End Sub

    Private Sub tmrRM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRM.Tick
        ' Both totals are rounded to GiB with two decimals before subtracting. For example, a
        ' total of 15.89 and 6.12 available give 9.77 used; 9.77 / 15.89 * 100 is about 61.48,
        ' which rounds to 61 %.
        Dim totalRam As Double = Math.Round(My.Computer.Info.TotalPhysicalMemory / 1024 / 1024 / 1024, 2)
        Dim availableRam As Double = Math.Round(My.Computer.Info.AvailablePhysicalMemory / 1024 / 1024 / 1024, 2)
        Dim usedRam As Double = totalRam - availableRam
        Dim usedPercent As Integer = CInt(Math.Round(usedRam / totalRam * 100, 0))
        lblrmper.Text = usedPercent & " %"
        ProgressBar1.Value = usedPercent
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Form1.bttnMemory_Click(Nothing, Nothing)
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Form1.bttnProcessor_Click(Nothing, Nothing)
    End Sub

End Class
