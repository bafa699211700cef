''' <summary>The pages that read the machine through WMI, on a repository each test writes.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class WmiTests

    ''' <summary>
    ''' A test may repoint the web settings or change the startup check, so both go back to the
    ''' closed port and "0", the value the other tests expect.
    ''' </summary>
    <TearDown>
    Public Sub PointAtThisMachineAgain()
        Repository.UseWeb("http://127.0.0.1:1/")
        Repository.Settings.CheIntStatusOnStart = "0"
    End Sub

    <Test>
    Public Sub OverviewShowsTheMachineAndTheStandInsAddress()
        Repository.Use(<wmi>
                           <Win32_OperatingSystem BuildNumber="7601" Manufacturer="Microsoft Corporation" CSDVersion="Service Pack 1" LastBootUpTime="20261201083000.000000+060"/>
                           <Win32_BaseBoard Manufacturer="Board Maker" Product="BM-1"/>
                           <Win32_Processor Name="Test CPU @ 2.50GHz"/>
                       </wmi>)
        ' The page's internet and IP labels below are read from this server once UseWeb points
        ' both settings at it.
        Dim web = WebStub.WebStub.Start("http://127.0.0.1:18081/")
        Try
            Repository.UseWeb("http://127.0.0.1:18081/")
            ' The labels are asserted straight after construction, with no Show and no wait.
            Using page As New Overview
                Assert.That(page.lblOSEdition.Text, Does.EndWith("(Build 7601)"))
                Assert.That(page.lblOSManufac.Text, [Is].EqualTo("Microsoft Corporation"))
                Assert.That(page.lblOsServicePck.Text, [Is].EqualTo("Service Pack 1"))
                Assert.That(page.lblMoManu.Text, [Is].EqualTo("Board Maker"))
                Assert.That(page.lblMoModel.Text, [Is].EqualTo("BM-1"))
                Assert.That(page.lblprocessornm.Text, [Is].EqualTo("Test CPU @ 2.50GHz"))
                ' The WMI time carries its offset in minutes after the sign, so +060 is one hour;
                ' the label holds the local time in the default DateTime format.
                Dim boot = New DateTimeOffset(2026, 12, 1, 8, 30, 0, TimeSpan.FromMinutes(60)).LocalDateTime
                Assert.That(page.lblSysBootUpDt.Text, [Is].EqualTo(boot.ToString))
                Assert.That(page.lblInternet.Text, [Is].EqualTo("Connected"))
                Assert.That(page.lblIPAddress.Text, [Is].EqualTo("127.0.0.1"))

                ' The refresh icon asks a site that answers after a second; the UI thread never waits.
                Dim slow = SlowSite("http://127.0.0.1:18082/")
                Try
                    Repository.UseWeb("http://127.0.0.1:18082/")
                    ' Repository.Click raises OnClick through reflection, because a PictureBox has
                    ' no PerformClick.
                    Repository.Click(page.PictureBox4)
                    ' last and longest track the biggest gap between two condition checks; the
                    ' checks run between DoEvents calls, so a UI thread blocked on the one-second
                    ' reply would show a gap near a second.
                    Dim last = Now, longest = TimeSpan.Zero
                    ' The test takes PictureBox4 being enabled again as the end of the refresh.
                    Assert.That(Repository.WaitFor(Function()
                                                       If Now - last > longest Then longest = Now - last
                                                       last = Now
                                                       Return page.PictureBox4.Enabled
                                                   End Function), [Is].True)
                    Assert.That(page.lblInternet.Text, [Is].EqualTo("Connected"))
                    ' Both settings now point at the slow site, whose only body is this address,
                    ' so the label was refreshed from it.
                    Assert.That(page.lblIPAddress.Text, [Is].EqualTo("10.0.0.7"))
                    ' Half a second is well under the site's one-second delay, so passing means
                    ' the requests never held up the UI thread.
                    Assert.That(longest, [Is].LessThan(TimeSpan.FromSeconds(0.5)))
                Finally
                    slow.Stop()
                End Try
            End Using
        Finally
            web.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Answers each request in turn on one thread, after a one-second pause, always with the same
    ''' body.
    ''' </summary>
    Private Shared Function SlowSite(ByVal prefix As String) As Net.HttpListener
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add(prefix)
        listener.Start()
        ' A background thread cannot keep the test process alive if Stop is never reached.
        Dim serve As New Threading.Thread(Sub()
                                              While listener.IsListening
                                                  Try
                                                      ' GetContext blocks until a request arrives; after
                                                      ' Stop it throws, the catch swallows it, and the
                                                      ' false IsListening ends the loop.
                                                      Dim context = listener.GetContext()
                                                      Threading.Thread.Sleep(1000)
                                                      Dim body = Text.Encoding.UTF8.GetBytes("10.0.0.7")
                                                      context.Response.OutputStream.Write(body, 0, body.Length)
                                                      context.Response.Close()
                                                  Catch ex As Exception
                                                      ' Stopped.
                                                  End Try
                                              End While
                                          End Sub) With {.IsBackground = True}
        serve.Start()
        Return listener
    End Function

    <Test>
    Public Sub OverviewWithoutAnAnswerOrCheck()
        ' Only the operating system is described, without CSDVersion, and both web settings still
        ' point at the closed port.
        Repository.Use(<wmi><Win32_OperatingSystem BuildNumber="7601" LastBootUpTime="20261201083000.000000+060"/></wmi>)
        Using page As New Overview
            Assert.That(page.lblInternet.Text, [Is].EqualTo("Not Connected"))
            Assert.That(page.lblIPAddress.Text, [Is].EqualTo("Not Connected to Internet"))
            ' Without CSDVersion in the repository the service pack label is hidden.
            Assert.That(page.lblOsServicePck.Visible, [Is].False)
        End Using
        ' With "1" the internet label reads "No Information" instead of a check result; the
        ' teardown sets it back.
        Repository.Settings.CheIntStatusOnStart = "1"
        Using page As New Overview
            Assert.That(page.lblInternet.Text, [Is].EqualTo("No Information"))
        End Using
    End Sub

    <Test>
    Public Sub PeripheralsListsEachMouseAndKeyboard()
        ' The keyboard has no Manufacturer, so it must get no Manufacturer child.
        Repository.Use(<wmi>
                           <Win32_PointingDevice Caption="USB Mouse" Manufacturer="Mouse Maker" PNPDeviceID="HID\VID_1"/>
                           <Win32_PointingDevice Caption="Touch Pad" Manufacturer="Pad Maker" PNPDeviceID="ACPI\PNP0F13"/>
                           <Win32_Keyboard Caption="Standard Keyboard" PNPDeviceID="ACPI\PNP0303"/>
                       </wmi>)
        Using page As New Peripherals
            ' Lines reads only two levels: root text, then each child indented by two spaces.
            Assert.That(Repository.Lines(page.treMou), [Is].EqualTo({
                "Mouse : USB Mouse", "  Manufacturer : Mouse Maker", "  PNP Device ID : HID\VID_1",
                "Mouse : Touch Pad", "  Manufacturer : Pad Maker", "  PNP Device ID : ACPI\PNP0F13"}))
            Assert.That(Repository.Lines(page.treKeybrd), [Is].EqualTo({
                "Keyboard : Standard Keyboard", "  PNP Device ID : ACPI\PNP0303"}))
        End Using
    End Sub

    <Test>
    Public Sub EndProcessEndsTheSelectedProcess()
        ' Two processes of one name make ending by name fail the test; only the one whose ID is
        ' selected may exit.
        Dim started = Process.Start("sleep", "300")
        Dim sameName = Process.Start("sleep", "300")
        Try
            Using page As New Processe, host As New Form
                host.Controls.Add(page)
                host.Show()
                ' Column 1 holds the process ID; Single fails if that ID is on no row or on
                ' several.
                Dim row = page.lstproc.Items.Cast(Of ListViewItem).Single(Function(item) item.SubItems(1).Text = started.Id.ToString)
                Assert.That(row.Text, [Is].EqualTo("sleep"))
                row.Selected = True
                page.Button1.PerformClick()
                Assert.That(started.WaitForExit(5000), [Is].True)
                ' Half a second without exiting is taken to mean the second process was left
                ' running.
                Assert.That(sameName.WaitForExit(500), [Is].False)
            End Using
        Finally
            ' Otherwise both sleeps would run on for 300 seconds after a failed assertion.
            If Not started.HasExited Then started.Kill()
            If Not sameName.HasExited Then sameName.Kill()
        End Try
    End Sub

    <Test>
    Public Sub HarddiskAdvancedShowsTheIdeDisk()
        ' Only the two IDE drives may appear, in repository order; the SCSI drive is skipped.
        Repository.Use(<wmi>
                           <Win32_DiskDrive Caption="IDE Disk" Size="500107862016" InterfaceType="IDE" BytesPerSector="512"/>
                           <Win32_DiskDrive Caption="SCSI Disk" Size="250056737280" InterfaceType="SCSI"/>
                           <Win32_DiskDrive Caption="Second IDE Disk" Size="250056737280" InterfaceType="IDE" BytesPerSector="4096"/>
                       </wmi>)
        Using form As New HarddiskAdvanced
            form.Show()
            Assert.That(form.treHrdDskAdvan.Nodes.Count, [Is].EqualTo(2))
            Dim disk = form.treHrdDskAdvan.Nodes(0)
            Assert.That(disk.Text, [Is].EqualTo("Harddisk Name : IDE Disk"))
            ' 500107862016 bytes divided by 1024 cubed is about 465.76, shown as 466, so the size
            ' is in binary gigabytes and rounded rather than truncated.
            Assert.That(disk.Nodes(0).Text, [Is].EqualTo("Size : 466 GBytes"))
            Assert.That(disk.Nodes(1).Text, [Is].EqualTo("Bytes Per Sector : 512"))
            Dim second = form.treHrdDskAdvan.Nodes(1)
            Assert.That(second.Text, [Is].EqualTo("Harddisk Name : Second IDE Disk"))
            Assert.That(second.Nodes(1).Text, [Is].EqualTo("Bytes Per Sector : 4096"))
        End Using
    End Sub

    <Test>
    Public Sub TheGlassSwitchStoresItsEnd()
        Repository.Use(<wmi/>)
        Repository.Settings.setAero = "1"
        Using page As New Settings
            Repository.Click(page.togglebutton)
            ' The stored value is polled while messages are pumped, since it may change only after
            ' the page's timers run.
            Assert.That(Repository.WaitFor(Function() Repository.Settings.setAero = "0"), [Is].True)
            Assert.That(page.togglebutton.Location.X, [Is].EqualTo(446))
            Assert.That(page.lblToggStat1.Text, [Is].EqualTo("Disabled"))
            Repository.Click(page.togglebutton)
            Assert.That(Repository.WaitFor(Function() Repository.Settings.setAero = "1"), [Is].True)
            Assert.That(page.lblToggStat1.Text, [Is].EqualTo("Enabled"))
        End Using
    End Sub

    <Test>
    Public Sub TheStartupCheckSwitchStoresItsEnd()
        Repository.Settings.CheIntStatusOnStart = "0"
        Using page As New Settings
            Repository.Click(page.PictureBox1)
            Assert.That(Repository.WaitFor(Function() Repository.Settings.CheIntStatusOnStart = "1"), [Is].True)
            ' Here "1" pairs with "Disabled" and "0" with "Enabled", the reverse of the glass
            ' switch's labels.
            Assert.That(page.lblToggStat2.Text, [Is].EqualTo("Disabled"))
            Repository.Click(page.PictureBox1)
            Assert.That(Repository.WaitFor(Function() Repository.Settings.CheIntStatusOnStart = "0"), [Is].True)
            Assert.That(page.lblToggStat2.Text, [Is].EqualTo("Enabled"))
        End Using
    End Sub
End Class
