' Form1 is the main window: a side bar of buttons swaps one prebuilt page control at a time into
' Panel1, and picSlide marks the chosen button. The constructor builds every page up front,
' posting progress through FormSplash.Status. It also hides the Drivers button unless
' CheckUsingVersionNumber reports "7" or "vista", and hides the Battery button when BatteryInfo
' finds no availability value. Load then sets the December snowflakes, shows the Overview page and
' the version label, and extends the glass frame into the header where the OS and the setAero
' setting allow. Each click handler follows one pattern: if its page is not already in Panel1, it
' clears the panel, adds the page, moves or hides picSlide, and recolors every side-bar button so
' only its own stays highlighted.
Imports System.Runtime.InteropServices
Public Class Form1
    ''' <summary>
    ''' Each page field holds a single instance created in New. The click handlers re-add that same
    ''' object, so a page keeps whatever state it had when the user left it.
    ''' </summary>
    Dim overviewPage As Overview
    Dim aboutPage As About
    Dim operatingSystemPage As OperatingSystem
    Dim motherboardPage As Motherboard
    Dim memoryPage As Memory
    Dim processorPage As Processor
    Dim graphicsPage As Graphiccard
    Dim peripheralsPage As Peripherals
    Dim driversPage As Drivers
    Dim softwarePage As Software
    Dim processesPage As Processe
    Dim storagePage As StorageDevices
    Dim batteryPage As Battery
    Dim settingsPage As Settings
    ''' <summary>
    ''' Runs one WMI query for Win32_Battery when constructed and exposes the Availability value of
    ''' the battery it read, as a string.
    ''' </summary>
    Public Class BatteryInfo
        ''' <summary>
        ''' The searcher is disposed at the end of New, so each BatteryInfo instance can run its
        ''' query only once.
        ''' </summary>
        Dim objBat As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_Battery")
        Private objMgmt As System.Management.ManagementObject
        Private batAvl As String
        Public Sub New()
            Dim batteries As System.Management.ManagementObjectCollection = objBat.Get()
            ' The loop variable is the objMgmt field itself. Each pass overwrites batAvl, so with
            ' several batteries the last one enumerated wins, and with none batAvl stays Nothing.
            For Each objMgmt In batteries
                batAvl = objMgmt("Availability")
            Next
            batteries.Dispose()
            objBat.Dispose()
        End Sub
        ''' <summary>
        ''' There is no As clause, so the property's type is Object. The caller's comparison with ""
        ''' is therefore a late-bound string comparison, in which Nothing counts as equal to "".
        ''' </summary>
        Public ReadOnly Property Availability()
            Get
                Return batAvl
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Maps the running OS version to one of the labels "7", "vista", "xp" or "2000", or to Nothing
    ''' below 5.0. Any version at or above 6.1.7600 gets "7", including later releases. There is no
    ''' As clause, so callers compare the returned Object against these exact strings.
    ''' </summary>
    Public Shared Function CheckUsingVersionNumber()
        Dim UserOsVersion As Version = Environment.OSVersion.Version
        ' The versions are compared part by part as numbers, so 10.0 comes after 6.1. Branch order
        ' matters: each later test only sees versions the earlier tests rejected. For example,
        ' 6.0.6002.0 fails here because 6.0 is below 6.1, then matches the 6.0 test and returns
        ' "vista".
        If UserOsVersion >= New Version(6, 1, 7600) Then
            Return "7"
        ElseIf UserOsVersion >= New Version(6, 0) Then
            Return "vista"
        ElseIf UserOsVersion >= New Version(5, 1) Then
            Return "xp"
        ElseIf UserOsVersion >= New Version(5, 0) Then
            Return "2000"
        Else
            ' Nothing matches none of the strings the callers test. Load therefore takes its glass
            ' branch, and New hides the Drivers button.
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Declares the native DWM call used by Load. It returns an HRESULT, which is 0 on success, and
    ''' MARGINS is passed ByRef so the native side receives a pointer to the structure.
    ''' </summary>
    <DllImport("dwmapi.dll")> _
    Shared Function DwmExtendFrameIntoClientArea(hWnd As IntPtr, ByRef pMarInset As MARGINS) As Integer
    End Function

    ''' <summary>
    ''' The field order must match the native MARGINS layout, which is left, right, top, bottom
    ''' widths in pixels. A VB Structure is laid out sequentially by default, so reordering these
    ''' fields would change what DWM reads.
    ''' </summary>
    Public Structure MARGINS
        Public cxLeftWidth As Integer
        Public cxRightWidth As Integer
        Public cyTopHeight As Integer
        Public cyBottomHeight As Integer
    End Structure
    ''' <summary>
    ''' Shows the six snowflake pictures only when the local month is December, or hides them all
    ''' when enable is False. It returns Nothing, and the value is not used by the caller shown.
    ''' </summary>
    Public Shared Function Snowflakes(ByVal enable As Boolean, ByVal f1 As PictureBox, ByVal f2 As PictureBox, ByVal f3 As PictureBox, ByVal f4 As PictureBox, ByVal f5 As PictureBox, ByVal f6 As PictureBox)
        If enable = True Then
            Select Case My.Computer.Clock.LocalTime.Month
                Case 12
                    f1.Visible = True
                    f2.Visible = True
                    f3.Visible = True
                    f4.Visible = True
                    f5.Visible = True
                    f6.Visible = True
                Case Else
                    f1.Visible = False
                    f2.Visible = False
                    f3.Visible = False
                    f4.Visible = False
                    f5.Visible = False
                    f6.Visible = False
            End Select
        Else
            f1.Visible = False
            f2.Visible = False
            f3.Visible = False
            f4.Visible = False
            f5.Visible = False
            f6.Visible = False
        End If
        Return Nothing
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Snowflakes is called with True, so the pictures appear only in December and stay hidden
        ' in other months.
        Snowflakes(True, fl1, fl2, fl3, fl4, fl5, fl6)
        ' Clearing the panel before adding the Overview page makes sure it is the only page shown
        ' at startup.
        Panel1.Controls.Clear()
        Panel1.Controls.Add(overviewPage)
        Label2.Text = "v " + My.Application.Info.Version.ToString + " build " + My.Application.Info.Version.Build.ToString
        ' From here on, any failure in Load is skipped silently. A DwmExtendFrameIntoClientArea
        ' call that throws leaves rel at -1, so it gets the same fallback as one that fails.
        On Error Resume Next
        ' The two calls are joined with Or, not OrElse, so both are always evaluated. XP and 2000
        ' get a plain light gray background with black labels, and no glass is attempted.
        If CheckUsingVersionNumber() = "xp" Or CheckUsingVersionNumber() = "2000" Then
            Me.BackColor = Color.LightGray
            Label1.ForeColor = Color.Black
            Label3.ForeColor = Color.Black
        Else
            Dim rel As Integer = -1
            ' The setting is stored as a string, and only the exact value "1" enables glass. With
            ' any other value rel stays -1 and the gray fallback below applies.
            If My.Settings.setAero = "1" Then
                Dim mar As New MARGINS()
                mar.cxLeftWidth = 0
                mar.cxRightWidth = 0
                ' Only the top 73 pixels of the client area become glass. The zero side and bottom
                ' margins leave the rest of the form opaque.
                mar.cyTopHeight = 73
                mar.cyBottomHeight = 0

                Dim hWnd As IntPtr = Handle
                rel = DwmExtendFrameIntoClientArea(hWnd, mar)
            End If
            ' Any nonzero value means glass was not applied. That covers the untouched -1 as well
            ' as a failure HRESULT returned by DWM.
            If rel <> 0 Then
                ' The same gray as Panel2's designer BackColor, so the header blends with the side
                ' bar when glass is turned off or the call failed (composition off).
                Me.BackColor = Color.FromArgb(229, 229, 229)
                Label1.ForeColor = Color.Black
                Label3.ForeColor = Color.Black
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds every page before the form is shown, so their construction cost is paid during the
    ''' splash screen. The status text is posted before each page, so the splash names the page
    ''' currently being built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Validation.ValidateWorkplace()
        FormSplash.Status("Loading About...")
        aboutPage = New About
        FormSplash.Status("Loading Overview...")
        overviewPage = New Overview
        FormSplash.Status("Loading Operating System Information...")
        operatingSystemPage = New OperatingSystem
        FormSplash.Status("Loading Motherboard Information...")
        motherboardPage = New Motherboard
        FormSplash.Status("Loading Graphic Card Information...")
        graphicsPage = New Graphiccard
        FormSplash.Status("Loading Memory Information...")
        memoryPage = New Memory
        FormSplash.Status("Loading Processor Information...")
        processorPage = New Processor
        FormSplash.Status("Loading Peripherals Information...")
        peripheralsPage = New Peripherals
        FormSplash.Status("Listing Softwares...")
        softwarePage = New Software
        FormSplash.Status("Listing Processes...")
        processesPage = New Processe
        FormSplash.Status("Loading Battery Information...")
        batteryPage = New Battery
        FormSplash.Status("Listing Storage Devices...")
        storagePage = New StorageDevices
        FormSplash.Status("Loading Settings...")
        settingsPage = New Settings
        ' The Drivers page is built only on "7" or "vista". Otherwise driversPage stays Nothing and its
        ' button is hidden, so the user can never reach it.
        If CheckUsingVersionNumber() = "7" Or CheckUsingVersionNumber() = "vista" Then
            FormSplash.Status("Listing System Drivers...")
            driversPage = New Drivers
        Else
            bttnDrivers.Visible = False
            ' Every button moved here is set to x 3, with y stepping by 38 (285, 323, 361, 399).
            ' The click handlers copy a button's Location.Y into picSlide, so the marker follows
            ' these new positions.
            bttnInsSoft.Location = New Point(3, 285)
            bttnRunProcess.Location = New Point(3, 323)
            bttnHrdDsk.Location = New Point(3, 361)
            bttnBattery.Location = New Point(3, 399)
        End If

        ' A single BatteryInfo query decides whether the Battery button appears. The battery page
        ' itself is still constructed above either way.
        Dim myBattery As New BatteryInfo
        With myBattery
            ' A machine with no Win32_Battery instance leaves Availability as Nothing. That
            ' compares equal to "", so the button is hidden.
            If .Availability = "" Then
                bttnBattery.Visible = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' About is shown without the slide marker, and its button turns White rather than the
    ''' Gainsboro used for the hardware pages.
    ''' </summary>
    Private Sub bttnAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnAbout.Click
        ' Panel1.Contains is true while the page is the panel's child, so clicking the current
        ' page's button does nothing.
        If Not Panel1.Contains(aboutPage) Then
            ' Controls.Clear only detaches the previous page and does not dispose it, so the field
            ' can be added back later.
            Panel1.Controls.Clear()
            Panel1.Controls.Add(aboutPage)
            picSlide.Visible = False
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.White
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the Overview page and puts picSlide level with its button.
    ''' </summary>
    Private Sub bttnOverview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnOverview.Click
        If Not Panel1.Contains(overviewPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(overviewPage)
            picSlide.Visible = True
            ' Only the Y coordinate is taken from the button, so the marker slides vertically
            ' along a fixed column.
            picSlide.Location = New Point(picSlide.Location.X, bttnOverview.Location.Y)
            bttnOverview.BackColor = Color.Gainsboro
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Public, like the memory, motherboard and processor handlers. It does the same swap, with the
    ''' Operating System button highlighted.
    ''' </summary>
    Public Sub bttnOpersys_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnOpersys.Click
        If Not Panel1.Contains(operatingSystemPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(operatingSystemPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnOpersys.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Gainsboro
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the Motherboard page, moves the marker to this button and highlights only it.
    ''' </summary>
    Public Sub bttnMotherbrd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnMotherbrd.Click
        If Not Panel1.Contains(motherboardPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(motherboardPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnMotherbrd.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Gainsboro
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the Memory page. The recoloring list must name every side-bar button, or a previously
    ''' selected one would stay Gainsboro.
    ''' </summary>
    Public Sub bttnMemory_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnMemory.Click
        If Not Panel1.Contains(memoryPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(memoryPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnMemory.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Gainsboro
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the Processor page, moves picSlide to the Processor button and highlights only that
    ''' button.
    ''' </summary>
    Public Sub bttnProcessor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnProcessor.Click
        If Not Panel1.Contains(processorPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(processorPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnProcessor.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Gainsboro
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the graphics page. The handler is otherwise identical to its neighbours.
    ''' </summary>
    Private Sub bttnGraphiccrd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnGraphiccrd.Click
        If Not Panel1.Contains(graphicsPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(graphicsPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnGraphiccrd.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Gainsboro
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' This button is visible only when New built driversPage, so the field is set whenever this
    ''' handler can be reached by a click.
    ''' </summary>
    Private Sub bttnDrivers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnDrivers.Click
        If Not Panel1.Contains(driversPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(driversPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnDrivers.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Gainsboro
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the Peripherals page. This button is not moved when Drivers is hidden, so its marker
    ''' position never changes.
    ''' </summary>
    Private Sub bttnPeripherals_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnPeripherals.Click
        If Not Panel1.Contains(peripheralsPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(peripheralsPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnPeripherals.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Gainsboro
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the installed-software page. After the Drivers button is hidden this button sits at y
    ''' 285, and the marker follows.
    ''' </summary>
    Private Sub bttnInsSoft_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnInsSoft.Click
        If Not Panel1.Contains(softwarePage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(softwarePage)
            picSlide.Location = New Point(picSlide.Location.X, bttnInsSoft.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Gainsboro
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the processes page, reading the button's current Location.Y so the marker tracks any
    ''' shift made in New.
    ''' </summary>
    Private Sub bttnRunProcess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnRunProcess.Click
        If Not Panel1.Contains(processesPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(processesPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnRunProcess.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Gainsboro
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Shows the storage page. Its marker position likewise comes from the button's current
    ''' location.
    ''' </summary>
    Private Sub bttnHrdDsk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnHrdDsk.Click
        If Not Panel1.Contains(storagePage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(storagePage)
            picSlide.Location = New Point(picSlide.Location.X, bttnHrdDsk.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Gainsboro
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Reachable only when BatteryInfo reported an availability value, since otherwise New hides
    ''' this button.
    ''' </summary>
    Private Sub bttnBattery_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnBattery.Click
        If Not Panel1.Contains(batteryPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(batteryPage)
            picSlide.Location = New Point(picSlide.Location.X, bttnBattery.Location.Y)
            picSlide.Visible = True
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Gainsboro
            bttnSettings.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Settings behaves like About: the marker is hidden and the button turns White.
    ''' </summary>
    Private Sub bttnSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnSettings.Click
        If Not Panel1.Contains(settingsPage) Then
            Panel1.Controls.Clear()
            Panel1.Controls.Add(settingsPage)
            picSlide.Visible = False
            bttnOverview.BackColor = Color.Transparent
            bttnOpersys.BackColor = Color.Transparent
            bttnMotherbrd.BackColor = Color.Transparent
            bttnMemory.BackColor = Color.Transparent
            bttnProcessor.BackColor = Color.Transparent
            bttnGraphiccrd.BackColor = Color.Transparent
            bttnDrivers.BackColor = Color.Transparent
            bttnPeripherals.BackColor = Color.Transparent
            bttnInsSoft.BackColor = Color.Transparent
            bttnRunProcess.BackColor = Color.Transparent
            bttnHrdDsk.BackColor = Color.Transparent
            bttnAbout.BackColor = Color.Transparent
            bttnBattery.BackColor = Color.Transparent
            bttnSettings.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Settingstooltip is a control that is shown while the pointer is over the Settings button and
    ''' hidden by the MouseLeave handler below.
    ''' </summary>
    Private Sub bttnSettings_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnSettings.MouseEnter
        Settingstooltip.Visible = True
    End Sub

    Private Sub bttnSettings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnSettings.MouseLeave
        Settingstooltip.Visible = False
    End Sub

    ''' <summary>
    ''' Pairs with the MouseLeave handler below to show AboutTooltip only while the pointer is over
    ''' the About button.
    ''' </summary>
    Private Sub bttnAbout_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnAbout.MouseEnter
        AboutTooltip.Visible = True
    End Sub

    Private Sub bttnAbout_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnAbout.MouseLeave
        AboutTooltip.Visible = False
    End Sub
End Class
