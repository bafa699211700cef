''' <summary>
''' A settings window with two slide switches and a row of check boxes. Each switch is a picture
''' that sits at x=446 for off or x=471 for on. A click starts a timer that moves it 5 pixels per
''' tick until it reaches the other end; that timer then stops itself, sets the label and saves "0"
''' or "1" to My.Settings. The glass switch also turns the DWM frame on Form1 on or off and
''' recolours that form. Button1 copies every check box into shared "1"/"0" strings and then opens
''' Dialog1 modally.
''' </summary>
Public Class Settings
    ''' <summary>
    ''' Each of these shared strings is "1" for a checked box and "0" otherwise. They stay Nothing
    ''' until Button1 is clicked, and they keep their values across instances of this form.
    ''' </summary>
    Public Shared chedgra As String
    Public Shared chedperi As String
    Public Shared chedrm As String
    Public Shared chedmother As String
    Public Shared chedos As String
    Public Shared chedproce As String
    Public Shared chedpart As String
    Public Shared chedstor As String
    Public Shared chedsoft As String
    Public Shared chedpro As String
    Public Shared cheddri As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The OS check runs before checkskinsenabled, so a saved setAero of "0" or "1" wins over
        ' the position the OS check set.
        CheckOsForSkins()
        ' The stored value is inverted against its label: "0" means Enabled with the switch at
        ' 471. Any other value, including an empty one, shows Disabled at 446.
        If My.Settings.CheIntStatusOnStart = "0" Then
            PictureBox1.Location = New Point(471, PictureBox1.Location.Y)
            lblToggStat2.Text = "Enabled"
        Else
            PictureBox1.Location = New Point(446, PictureBox1.Location.Y)
            lblToggStat2.Text = "Disabled"

        End If
        ShowDriversSection()
        checkskinsenabled()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub checkskinsenabled()
        ' A value other than "0" or "1" leaves the switch wherever CheckOsForSkins or the designer
        ' put it.
        If (My.Settings.setAero = "0") Then
            togglebutton.Location = New Point(446, togglebutton.Location.Y)
            lblToggStat1.Text = "Disabled"
        ElseIf (My.Settings.setAero = "1") Then
            togglebutton.Location = New Point(471, togglebutton.Location.Y)
            lblToggStat1.Text = "Enabled"
        End If
    End Sub
    Public Sub CheckOsForSkins()
        ' On versions below 6.0, the glass switch and PictureBox4 are disabled and the switch is
        ' parked at 446. Only the branches below 5.1 also set the label.
        Dim ver As Version = Environment.OSVersion.Version
        ' On 7 and Vista the glass switch stays as the designer made it.
        If ver >= New Version(6, 1, 7600) Then
        ElseIf ver >= New Version(6, 0) Then
        ElseIf ver >= New Version(5, 1) Then
            PictureBox4.Enabled = False
            togglebutton.Enabled = False
            togglebutton.Location = New Point(446, togglebutton.Location.Y)
        ElseIf ver >= New Version(5, 0) Then
            PictureBox4.Enabled = False
            togglebutton.Enabled = False
            togglebutton.Location = New Point(446, togglebutton.Location.Y)
            lblToggStat1.Text = "Disabled"
        Else
            PictureBox4.Enabled = False
            togglebutton.Enabled = False
            togglebutton.Location = New Point(446, togglebutton.Location.Y)
            lblToggStat1.Text = "Disabled"
        End If
    End Sub
    ''' <summary>
    ''' Hiding chedri does not reset it, and Button1_Click still reads its Checked state when it is
    ''' hidden.
    ''' </summary>
    Public Sub ShowDriversSection()
        Dim ver As Version = Environment.OSVersion.Version
        ' On 7 and Vista the Drivers box stays.
        If ver >= New Version(6, 1, 7600) Then
        ElseIf ver >= New Version(6, 0) Then
        ElseIf ver >= New Version(5, 1) Then
            chedri.Visible = False

        Else
            chedri.Visible = False


        End If
    End Sub

    ''' <summary>
    ''' The switch steps left from 471 through 466, 461, 456 and 451 to 446, and the sixth tick
    ''' applies the change. The equality check works only because the 25-pixel gap is a whole number
    ''' of 5-pixel steps.
    ''' </summary>
    Private Sub tmrtoggle_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrtoggle.Tick
        If togglebutton.Location.X = 446 Then
            tmrtoggle.Enabled = False
            lblToggStat1.Text = "Disabled"
            Dim dwmMargins As New MARGINS
            dwmMargins.cxLeftWidth = 0
            dwmMargins.cxRightWidth = 0
            dwmMargins.cyTopHeight = 0
            dwmMargins.cyBottomHeight = 0
            ' Zero margins remove any glass extension from Form1. The HRESULT it returns is
            ' ignored.
            DwmExtendFrameIntoClientArea(Form1.Handle, dwmMargins)
            Form1.Label1.ForeColor = Color.Black
            Form1.Label3.ForeColor = Color.Black
            Form1.BackColor = Color.FromArgb(229, 229, 229)
            Form1.Snowflakes(False, Form1.fl1, Form1.fl2, Form1.fl3, Form1.fl4, Form1.fl5, Form1.fl6)

            My.Settings.setAero = "0"
        Else
            togglebutton.Location = New Point(togglebutton.Location.X - 5, togglebutton.Location.Y)
        End If
    End Sub

    ''' <summary>
    ''' At 471 the switch turns off; at any other position it runs the reverse timer toward on.
    ''' </summary>
    Private Sub togglebutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles togglebutton.Click
        If togglebutton.Location.X = 471 Then
            tmrtoggle.Enabled = True
        Else
            tmrtogglereverse.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors tmrtoggle_Tick, stepping right from 446 to 471 before it applies the enabled look.
    ''' </summary>
    Private Sub tmrtogglereverse_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrtogglereverse.Tick
        If togglebutton.Location.X = 471 Then
            tmrtogglereverse.Enabled = False
            lblToggStat1.Text = "Enabled"
            Dim dwmMargins As New MARGINS
            dwmMargins.cxLeftWidth = 0
            dwmMargins.cxRightWidth = 0
            ' Glass is extended 73 pixels down from Form1's top edge. A black client background
            ' lets the extended area render as glass, and white labels keep the text readable
            ' there.
            dwmMargins.cyTopHeight = 73
            dwmMargins.cyBottomHeight = 0
            DwmExtendFrameIntoClientArea(Form1.Handle, dwmMargins)
            Form1.Label1.ForeColor = Color.White
            Form1.Label3.ForeColor = Color.White
            Form1.BackColor = Color.Black
            Form1.Snowflakes(True, Form1.fl1, Form1.fl2, Form1.fl3, Form1.fl4, Form1.fl5, Form1.fl6)
            My.Settings.setAero = "1"
        Else
            togglebutton.Location = New Point(togglebutton.Location.X + 5, togglebutton.Location.Y)
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If PictureBox1.Location.X = 471 Then
            tmrInStCh.Enabled = True
        Else
            tmrInStChrev.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The field order must stay left, right, top, bottom, because the DWM call reads this
    ''' structure by position.
    ''' </summary>
    Public Structure MARGINS
        Public cxLeftWidth As Integer
        Public cxRightWidth As Integer
        Public cyTopHeight As Integer
        Public cyBottomHeight As Integer
    End Structure
    ''' <summary>
    ''' ByRef passes the structure as the pointer the native function expects.
    ''' </summary>
    Public Declare Function DwmExtendFrameIntoClientArea Lib "dwmapi.dll" _
       (ByVal hWnd As IntPtr, ByRef pMarInset As MARGINS) As Integer
    ''' <summary>
    ''' Arriving at 446 saves "1", which the constructor reads as Disabled.
    ''' </summary>
    Private Sub tmrInStCh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrInStCh.Tick
        If PictureBox1.Location.X = 446 Then
            My.Settings.CheIntStatusOnStart = "1"
            lblToggStat2.Text = "Disabled"
            tmrInStCh.Enabled = False
        Else
            PictureBox1.Location = New Point(PictureBox1.Location.X - 5, PictureBox1.Location.Y)

        End If
    End Sub

    ''' <summary>
    ''' Arriving at 471 saves "0", which the constructor reads as Enabled.
    ''' </summary>
    Private Sub tmrInStChrev_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrInStChrev.Tick
        If PictureBox1.Location.X = 471 Then
            My.Settings.CheIntStatusOnStart = "0"
            lblToggStat2.Text = "Enabled"
            tmrInStChrev.Enabled = False
        Else
            PictureBox1.Location = New Point(PictureBox1.Location.X + 5, PictureBox1.Location.Y)
        End If
    End Sub

    ''' <summary>
    ''' The states are only captured when this button is clicked. Toggling a box afterwards does not
    ''' change the shared strings until the next click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cheGraphics.Checked = True Then
            chedgra = "1"
        Else
            chedgra = "0"
        End If
        If ChePeriph.Checked = True Then
            chedperi = "1"
        Else
            chedperi = "0"
        End If
        If cheRM.Checked = True Then
            chedrm = "1"
        Else
            chedrm = "0"
        End If
        If cheMo.Checked = True Then
            chedmother = "1"
        Else
            chedmother = "0"
        End If
        If cheoperatingsystem.Checked = True Then
            chedos = "1"
        Else
            chedos = "0"
        End If
        If cheprocessor.Checked = True Then
            chedproce = "1"
        Else
            chedproce = "0"
        End If
        If ChePartition.Checked = True Then
            chedpart = "1"
        Else
            chedpart = "0"
        End If
        If cheStorage.Checked = True Then
            chedstor = "1"
        Else
            chedstor = "0"
        End If
        If Chesoft.Checked = True Then
            chedsoft = "1"
        Else
            chedsoft = "0"
        End If

        If chePro.Checked = True Then
            chedpro = "1"
        Else
            chedpro = "0"
        End If
        If chedri.Checked = True Then
            cheddri = "1"
        Else
            cheddri = "0"
        End If

        ' All eleven strings are set before the modal dialog opens, and this call blocks until
        ' that dialog closes.
        Dialog1.ShowDialog()
    End Sub
End Class
