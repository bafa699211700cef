''' <summary>The ten pages, each on a repository that the test writes.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class PageTests

    ''' <summary>
    ''' Needs no repository, since About reads only the assembly's own information; the expected
    ''' texts are built from that same information, so they hold whatever product data the assembly
    ''' carries.
    ''' </summary>
    <Test>
    Public Sub AboutShowsTheProgram()
        Dim info = Sys_Information_7._0.My.MyProject.Application.Info
        Using page As New About
            Assert.That(page.lblProductName.Text, [Is].EqualTo("Product Name : " & info.ProductName))
            Assert.That(page.lblVersion.Text, [Is].EqualTo("Version : " & info.Version.ToString))
            Assert.That(page.lblCompanyName.Text, [Is].EqualTo("Company : " & info.CompanyName))
            Assert.That(page.lblCopyright.Text, [Is].EqualTo("Copyright : " & info.Copyright))
        End Using
    End Sub

    <Test>
    Public Sub OperatingSystemShowsTheSystem()
        ' Each child element of the root is one instance of the class its name gives, with its
        ' attributes as the property values, in the form the searcher reads.
        Repository.Use(<wmi>
                           <Win32_OperatingSystem Caption="Windows 7 Home" Version="6.1.7601" BuildNumber="7601" CSDVersion="Service Pack 1"
                               OSArchitecture="64-bit" Manufacturer="Microsoft Corporation" RegisteredUser="Anna"
                               InstallDate="20250314101500.000000+060" WindowsDirectory="C:\Windows" LastBootUpTime="20261201083000.000000+060"/>
                       </wmi>)
        ' The expected times are built from the same instants with their +60 minute offset and
        ' turned to local time, then formatted by the same ToString the page uses, so the test
        ' holds in any time zone and culture.
        Dim installed = New DateTimeOffset(2025, 3, 14, 10, 15, 0, TimeSpan.FromMinutes(60)).LocalDateTime
        Dim booted = New DateTimeOffset(2026, 12, 1, 8, 30, 0, TimeSpan.FromMinutes(60)).LocalDateTime
        Using page As New Sys_Information_7._0.OperatingSystem
            ' Child nodes appear with two leading spaces and top-level nodes with none, so the
            ' last line checks that the boot time sits outside the system's node.
            Assert.That(Repository.Lines(page.treOS), [Is].EqualTo({
                "Operating System : Windows 7 Home", "  Version : 6.1.7601", "  Build Number : 7601", "  Service Pack : Service Pack 1",
                "  Architecture : 64-bit", "  Manufacturer : Microsoft Corporation", "  Registered User : Anna",
                "  Install Date : " & installed.ToString, "  Windows Directory : C:\Windows",
                "Last Boot Up Time : " & booted.ToString}))
        End Using
    End Sub

    <Test>
    Public Sub MotherboardShowsTheBoardAndTheBiosDate()
        ' Win32_BIOS is included only for the release date; its +000 offset marks the date as UTC
        ' before it is turned to local time.
        Repository.Use(<wmi>
                           <Win32_BaseBoard Manufacturer="Board Maker" Product="BM-1" SerialNumber="SN1" Version="1.02"/>
                           <Win32_BIOS ReleaseDate="20240815000000.000000+000"/>
                       </wmi>)
        Dim released = New DateTimeOffset(2024, 8, 15, 0, 0, 0, TimeSpan.Zero).LocalDateTime
        Using page As New Motherboard
            Assert.That(Repository.Lines(page.treMotherboard), [Is].EqualTo({
                "Motherboard : BM-1", "  Manufacturer : Board Maker", "  Serial Number : SN1", "  Version : 1.02",
                "BIOS Release Date : " & released.ToString}))
        End Using
    End Sub

    <Test>
    Public Sub MemoryListsEachModule()
        ' Two modules give two top-level nodes in repository order; Capacity 4294967296 bytes
        ' divided by 1024 twice is 4096 MB, and 2147483648 is 2048 MB.
        Repository.Use(<wmi>
                           <Win32_PhysicalMemory BankLabel="BANK 0" Capacity="4294967296" Speed="1600" Manufacturer="Kingston"/>
                           <Win32_PhysicalMemory BankLabel="BANK 1" Capacity="2147483648" Speed="1333" Manufacturer="Samsung"/>
                       </wmi>)
        Using page As New Memory
            Assert.That(Repository.Lines(page.treMemory), [Is].EqualTo({
                "Memory : BANK 0", "  Capacity : 4096 MB", "  Speed : 1600 MHz", "  Manufacturer : Kingston",
                "Memory : BANK 1", "  Capacity : 2048 MB", "  Speed : 1333 MHz", "  Manufacturer : Samsung"}))
        End Using
    End Sub

    <Test>
    Public Sub ProcessorShowsTheProcessor()
        ' One instance gives one top-level node with seven children, the last being the processor
        ' ID as stored.
        Repository.Use(<wmi>
                           <Win32_Processor Name="Test CPU" Manufacturer="GenuineIntel" MaxClockSpeed="2501" NumberOfCores="2"
                               NumberOfLogicalProcessors="4" L2CacheSize="512" ProcessorId="BFEBFBFF000306A9"/>
                       </wmi>)
        Using page As New Processor
            Assert.That(Repository.Lines(page.treProcessor), [Is].EqualTo({
                "Processor : Test CPU", "  Manufacturer : GenuineIntel", "  Max Clock Speed : 2501 MHz", "  Cores : 2",
                "  Logical Processors : 4", "  L2 Cache Size : 512 KB", "  Processor ID : BFEBFBFF000306A9"}))
        End Using
    End Sub

    <Test>
    Public Sub GraphiccardListsEachCard()
        ' AdapterRAM values of 2147483648 and 1073741824 bytes give 2048 and 1024 MB, and each
        ' card keeps its own resolution and refresh rate under its own node.
        Repository.Use(<wmi>
                           <Win32_VideoController Name="Card One" AdapterRAM="2147483648" DriverVersion="10.1" VideoProcessor="GPU One"
                               CurrentHorizontalResolution="1366" CurrentVerticalResolution="768" CurrentRefreshRate="60"/>
                           <Win32_VideoController Name="Card Two" AdapterRAM="1073741824" DriverVersion="9.2" VideoProcessor="GPU Two"
                               CurrentHorizontalResolution="1920" CurrentVerticalResolution="1080" CurrentRefreshRate="75"/>
                       </wmi>)
        Using page As New Graphiccard
            Assert.That(Repository.Lines(page.treGraphic), [Is].EqualTo({
                "Graphic Card : Card One", "  Adapter RAM : 2048 MB", "  Driver Version : 10.1", "  Video Processor : GPU One",
                "  Resolution : 1366 x 768", "  Refresh Rate : 60 Hz",
                "Graphic Card : Card Two", "  Adapter RAM : 1024 MB", "  Driver Version : 9.2", "  Video Processor : GPU Two",
                "  Resolution : 1920 x 1080", "  Refresh Rate : 75 Hz"}))
        End Using
    End Sub

    ''' <summary>
    ''' Joins each item's cells with " | "; SubItems starts with the item's own text, so a row reads
    ''' the name, then the two added columns.
    ''' </summary>
    Private Shared Function Rows(ByVal list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem).Select(
            Function(item) String.Join(" | ", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(cell) cell.Text))).ToArray
    End Function

    <Test>
    Public Sub DriversListsEachDriver()
        ' Two drivers give two rows in repository order, each with its name, state and start mode.
        Repository.Use(<wmi>
                           <Win32_SystemDriver Name="ACPI" State="Running" StartMode="Boot"/>
                           <Win32_SystemDriver Name="Beep" State="Stopped" StartMode="Manual"/>
                       </wmi>)
        Using page As New Drivers
            Assert.That(Rows(page.lstDrivers), [Is].EqualTo({"ACPI | Running | Boot", "Beep | Stopped | Manual"}))
        End Using
    End Sub

    <Test>
    Public Sub SoftwareListsEachProduct()
        ' Product rows work like driver rows, with the version and vendor as the added columns.
        Repository.Use(<wmi>
                           <Win32_Product Name="Editor" Version="1.0" Vendor="Editor Maker"/>
                           <Win32_Product Name="Player" Version="3.0.20" Vendor="Player Maker"/>
                       </wmi>)
        Using page As New Software
            Assert.That(Rows(page.lstSoftware), [Is].EqualTo({"Editor | 1.0 | Editor Maker", "Player | 3.0.20 | Player Maker"}))
        End Using
    End Sub

    <Test>
    Public Sub StorageDevicesListsEachDiskAndOpensTheAdvancedView()
        ' 500107862016 bytes divided by 1024 three times is about 465.8, shown as 466 GBytes;
        ' 250056737280 is about 232.9, shown as 233.
        Repository.Use(<wmi>
                           <Win32_DiskDrive Caption="IDE Disk" Size="500107862016" InterfaceType="IDE" Partitions="2"/>
                           <Win32_DiskDrive Caption="SCSI Disk" Size="250056737280" InterfaceType="SCSI" Partitions="1"/>
                       </wmi>)
        Using page As New StorageDevices
            Assert.That(Repository.Lines(page.treStorage), [Is].EqualTo({
                "Disk : IDE Disk", "  Size : 466 GBytes", "  Interface Type : IDE", "  Partitions : 2",
                "Disk : SCSI Disk", "  Size : 233 GBytes", "  Interface Type : SCSI", "  Partitions : 1"}))
            ' PerformClick runs the button's handler, and Single fails unless exactly one
            ' HarddiskAdvanced form is open afterwards.
            page.Button1.PerformClick()
            Dim advanced = Application.OpenForms.OfType(Of HarddiskAdvanced).Single()
            ' The advanced view is expected to start with the first disk of the same repository.
            Assert.That(advanced.treHrdDskAdvan.Nodes(0).Text, [Is].EqualTo("Harddisk Name : IDE Disk"))
            ' The page's Using does not own the advanced form, so it is closed here by hand.
            advanced.Close()
        End Using
    End Sub

    <Test>
    Public Sub BatteryListsEachBattery()
        ' Charge, status and run time go through unchanged with their units, and a degraded
        ' battery is listed like any other.
        Repository.Use(<wmi>
                           <Win32_Battery Name="Main" EstimatedChargeRemaining="80" Status="OK" EstimatedRunTime="150"/>
                           <Win32_Battery Name="Spare" EstimatedChargeRemaining="5" Status="Degraded" EstimatedRunTime="9"/>
                       </wmi>)
        Using page As New Battery
            Assert.That(Repository.Lines(page.treBattery), [Is].EqualTo({
                "Battery : Main", "  Charge Remaining : 80 %", "  Status : OK", "  Estimated Run Time : 150 minutes",
                "Battery : Spare", "  Charge Remaining : 5 %", "  Status : Degraded", "  Estimated Run Time : 9 minutes"}))
        End Using
    End Sub
End Class
