''' <summary>The start and the side bar: Form1 as the application framework makes it.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ProgramTests

    ''' <summary>
    ''' The repository is set before Form1 is constructed, and Show creates and loads the form as a
    ''' real start does.
    ''' </summary>
    Private Shared Function Start(ByVal machine As XElement) As Form1
        Repository.Use(machine)
        Dim main As New Form1
        main.Show()
        Return main
    End Function

    <Test>
    Public Sub TheProgramStartsWithOverviewInPanel1()
        Using main = Start(<wmi><Win32_OperatingSystem BuildNumber="7601" InstallDate="20250314101500.000000+060" LastBootUpTime="20261201083000.000000+060"/></wmi>)
            ' At start, Panel1 holds exactly one control, and it is the Overview page.
            Assert.That(main.Panel1.Controls.Count, [Is].EqualTo(1))
            Assert.That(main.Panel1.Controls(0), [Is].InstanceOf(Of Overview))
            Assert.That(main.Label2.Text, Does.StartWith("v " & Sys_Information_7._0.My.MyProject.Application.Info.Version.ToString))
            ' The splash text is checked only for its first letter, so any status beginning with L
            ' passes.
            Assert.That(Sys_Information_7._0.My.MyProject.Forms.FormSplash.lblStatus.Text, Does.StartWith("L"))
        End Using
    End Sub

    <Test>
    Public Sub ASideBarButtonShowsItsPageAndMarksItself()
        Using main = Start(<wmi><Win32_PhysicalMemory BankLabel="BANK 7" Capacity="1073741824"/></wmi>)
            main.bttnMemory.PerformClick()
            Assert.That(main.Panel1.Controls(0), [Is].InstanceOf(Of Memory))
            Assert.That(main.bttnMemory.BackColor, [Is].EqualTo(Color.Gainsboro))
            Assert.That(main.bttnOverview.BackColor, [Is].EqualTo(Color.Transparent))
            ' The slide marker is expected at the pressed button's height.
            Assert.That(main.picSlide.Location.Y, [Is].EqualTo(main.bttnMemory.Location.Y))
            main.bttnSettings.PerformClick()
            Assert.That(main.Panel1.Controls(0), [Is].InstanceOf(Of Settings))
            Assert.That(main.bttnMemory.BackColor, [Is].EqualTo(Color.Transparent))
            ' Settings is expected to clear the Memory button's colour and to hide the marker
            ' instead of moving it.
            Assert.That(main.picSlide.Visible, [Is].False)
        End Using
    End Sub

    <Test>
    Public Sub TheBatteryButtonIsHiddenOnAMachineWithNoBattery()
        ' An empty repository has no Win32_Battery instance, so the button is hidden; one instance
        ' is enough to show it.
        Using main = Start(<wmi/>)
            Assert.That(main.bttnBattery.Visible, [Is].False)
        End Using
        Using main = Start(<wmi><Win32_Battery Name="Cell" Availability="2"/></wmi>)
            Assert.That(main.bttnBattery.Visible, [Is].True)
        End Using
    End Sub

    ''' <summary>Version 10.0 is newer than 6.1: Drivers, the system's logo and both Settings switches stay.</summary>
    <Test>
    Public Sub ASystemOfVersion10IsTakenForTheNewest()
        ' Repository.OnVersion runs the body with 10.0.19045 as the system version, and the build
        ' number in the data matches it.
        Repository.OnVersion(New Version(10, 0, 19045, 0),
            Sub()
                Using main = Start(<wmi><Win32_OperatingSystem BuildNumber="19045" InstallDate="20250314101500.000000+060" LastBootUpTime="20261201083000.000000+060"/></wmi>)
                    Assert.That(main.bttnDrivers.Visible, [Is].True)
                    Assert.That(CType(main.Panel1.Controls(0), Overview).PictureBox2.Image, [Is].Not.Null)
                    main.bttnSettings.PerformClick()
                    Dim page = CType(main.Panel1.Controls(0), Settings)
                    Assert.That(page.togglebutton.Enabled, [Is].True)
                    Assert.That(page.chedri.Visible, [Is].True)
                End Using
            End Sub)
    End Sub

    ''' <summary>Saved as the program saves on exit, and read anew as at the next start.</summary>
    <Test>
    Public Sub ASwitchTurnedOnTheSettingsPageIsInForceAtTheNextStart()
        Dim settings = Repository.Settings
        ' Reset first, so the start flag begins at its default "0" whatever earlier runs saved.
        settings.Reset()
        Assert.That(settings.CheIntStatusOnStart, [Is].EqualTo("0"))
        Using page As New Settings
            Repository.Click(page.togglebutton)
            ' The change is awaited through WaitFor rather than read right after the click, and
            ' the assertion needs WaitFor to return True.
            Assert.That(Repository.WaitFor(Function() settings.setAero = "0"), [Is].True)
        End Using
        ' Save followed by Reload stands for an exit and the next start; the start flag must still
        ' read "0" afterwards.
        settings.Save()
        settings.Reload()
        Assert.That(settings.setAero, [Is].EqualTo("0"))
        Assert.That(settings.CheIntStatusOnStart, [Is].EqualTo("0"))
        ' Reset again so that the saved values do not carry into other tests.
        settings.Reset()
    End Sub
End Class
