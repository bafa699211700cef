''' <summary>Report creation from the Settings page, through Dialog1, into the working folder.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ReportTests

    ''' <summary>Clicks Create Report and, once Dialog1 shows, reads its report and presses a button.</summary>
    Private Shared Function CreateReport(ByVal page As Settings, ByVal answer As String) As String
        ' Stays Nothing if no visible Dialog1 appears while Button1's click runs, and the caller
        ' then gets Nothing back.
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            ' The handler polls every 50 ms, so the test can read and answer the dialog while
            ' Button1's click is still running, as it must when the dialog is shown modally.
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.OfType(Of Dialog1).FirstOrDefault(Function(form) form.Visible)
                                       If dialog IsNot Nothing Then
                                           ' Stopping first keeps a later tick from pressing a
                                           ' button again while the dialog closes.
                                           timer.Stop()
                                           shown = dialog.txtReport.Text
                                           ' Find searches nested controls by name; with no match,
                                           ' indexing the empty result throws.
                                           CType(dialog.Controls.Find(answer, True)(0), Button).PerformClick()
                                       End If
                                   End Sub
            timer.Start()
            ' The timer must be running before this call, because PerformClick returns only after
            ' the click handler and any dialog it opened are done.
            page.Button1.PerformClick()
        End Using
        Return shown
    End Function

    <Test>
    Public Sub TheReportHoldsTheCheckedSectionsAndOkSavesIt()
        Repository.Use(<wmi>
                           <Win32_VideoController Name="Video One"/>
                           <Win32_BaseBoard Manufacturer="Board Maker" Product="BM-1"/>
                           <Win32_Keyboard Caption="Standard Keyboard"/>
                           <Win32_Product Name="Some Software"/>
                       </wmi>)
        Dim workplace = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Sys_Information_7._0.My.MyProject.Application.Info.ProductName)
        Dim saved = IO.Path.Combine(workplace, "Report.txt")
        If IO.File.Exists(saved) Then IO.File.Delete(saved)
        ' Removing an empty working folder lets the next assertion show that constructing Form1
        ' creates it; a folder that still holds files is kept.
        If IO.Directory.Exists(workplace) AndAlso Not IO.Directory.EnumerateFileSystemEntries(workplace).Any() Then IO.Directory.Delete(workplace)
        Using main As New Form1
            Assert.That(IO.Directory.Exists(workplace), [Is].True)
            main.Show()
            main.bttnSettings.PerformClick()
            Dim page = CType(main.Panel1.Controls(0), Settings)
            ' Only cheMo and ChePeriph stay checked, so the video and software entries of the
            ' repository must be missing from the report.
            page.cheGraphics.Checked = False
            page.Chesoft.Checked = False
            page.chePro.Checked = False
            page.cheMo.Checked = True
            page.ChePeriph.Checked = True

            ' Cancel still shows the full report but must write no file.
            Assert.That(CreateReport(page, "Cancel_Button"), Does.Contain("Board Maker"))
            Assert.That(IO.File.Exists(saved), [Is].False)

            Dim report = CreateReport(page, "OK_Button")
            Assert.That(report, Does.Contain("Motherboard" & Environment.NewLine))
            Assert.That(report, Does.Contain("Manufacturer : Board Maker" & Environment.NewLine & "Product : BM-1" & Environment.NewLine))
            Assert.That(report, Does.Contain("Peripherals" & Environment.NewLine))
            Assert.That(report, Does.Contain("Caption : Standard Keyboard"))
            Assert.That(report, Does.Not.Contain("Graphic Card").And.Not.Contain("Video One"))
            Assert.That(report, Does.Not.Contain("Some Software"))
            ' OK saves exactly the text the dialog showed.
            Assert.That(IO.File.ReadAllText(saved), [Is].EqualTo(report))
        End Using
    End Sub
End Class
