''' <summary>
''' Drives the wizard to Step 5 or uses the Tools menu, then checks the report previews by rendering
''' their pages through a preview print controller. Most checks change one input, render again and
''' compare sampled pixels, so they prove that a change reaches the page, not its exact layout. The
''' print test counts printer jobs with lpstat before and after printing, and the last test works on
''' a NewSpkrConfig with no form at all. Dispose closes every form and fails the test if a dialog
''' was left unanswered.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    <Fact>
    Public Sub GenerateReportRendersOnePageWithTheSubwooferOptionsAndRevisesBackToStep5()
        Dim Main As FrmMain = Ui.StartMain()
        ' Use 0 is music only, so the walk skips the paging step.
        Dim Step5 As WizConfig6 = Ui.ToStep5(Main, 0)
        Step5.Button1.PerformClick()
        ' Child returns the newest preview of its type, so each Button1 click is read from the
        ' preview it has just opened.
        Dim Plain As Bitmap = Page(Ui.Child(Of FrmPrintPreview)(Main))
        Step5.ChkCalcSubWoof.Checked = True
        Step5.Button1.PerformClick()
        Dim Report As FrmPrintPreview = Ui.Child(Of FrmPrintPreview)(Main)
        Dim WithSubwoofers As Bitmap = Page(Report)
        ' SamePixels samples every second pixel on both axes, so the change made by the checkbox
        ' has to alter enough of the page to fall on a sampled pixel.
        Assert.False(Ui.SamePixels(Plain, WithSubwoofers), "the extended bass counts are not on the page")
        Step5.ChkCalcSubWoofSuper.Checked = True
        Step5.Button1.PerformClick()
        Dim WithBoth As FrmPrintPreview = Ui.Child(Of FrmPrintPreview)(Main)
        Assert.Equal("Hall", WithBoth.Text)
        ' Pages prints the document into a PreviewPrintController and returns the pages it
        ' produced.
        Assert.Equal(1, Ui.Pages(WithBoth.PrintPreviewControl1.Document).Length)
        Assert.False(Ui.SamePixels(WithSubwoofers, Page(WithBoth)), "the superior bass counts are not on the page")

        ' Step 5 is cancelled first, so the Step 5 found after revising must be a new form that
        ' shares the same configuration object.
        Step5.BtnCancel.PerformClick()
        Report.MnuFileRevise.PerformClick()
        Dim Revised As WizConfig6 = Ui.Child(Of WizConfig6)(Main)
        Assert.NotSame(Step5, Revised)
        Assert.Same(Step5.NewSpeakerConfig, Revised.NewSpeakerConfig)
    End Sub

    <Fact>
    Public Sub ZoomBoxRefusesWhatIsNotAPercentAndMovesTheTrackbar()
        Dim Main As FrmMain = Ui.StartMain()
        Ui.ToStep5(Main, 0).Button1.PerformClick()
        Dim Report As FrmPrintPreview = Ui.Child(Of FrmPrintPreview)(Main)
        ' The control's Zoom is a fraction while the text box and trackbar use percent: 150
        ' becomes 1.5.
        Assert.Equal(1.0, Report.PrintPreviewControl1.Zoom)
        Report.txtZoom.Text = "150"
        Assert.Equal(150, Report.TrackBar1.Value)
        Assert.Equal(1.5, Report.PrintPreviewControl1.Zoom)
        ' Each bad entry raises exactly one message box, and the zoom stays at 1.5 afterwards.
        Assert.Equal({"Zoom Error: Zoom value must be numeric, please try again"}, Ui.Messages(Sub() Report.txtZoom.Text = "big"))
        Assert.Equal({"Zoom Error: Zoom value must be between 1% and 300%, please try again"}, Ui.Messages(Sub() Report.txtZoom.Text = "400"))
        Assert.Equal(1.5, Report.PrintPreviewControl1.Zoom)
        ' The 50% menu item sets all three together: text 50, trackbar 50, zoom 0.5.
        Report.mnuZm50.PerformClick()
        Assert.Equal("50", Report.txtZoom.Text)
        Assert.Equal(50, Report.TrackBar1.Value)
        Assert.Equal(0.5, Report.PrintPreviewControl1.Zoom)
    End Sub

    <Fact>
    Public Sub PrintSendsTheReportToThePrinter()
        Dim Main As FrmMain = Ui.StartMain()
        Ui.ToStep5(Main, 0).Button1.PerformClick()
        Dim Report As FrmPrintPreview = Ui.Child(Of FrmPrintPreview)(Main)
        ' Counted just before printing, so jobs already on the system do not matter; exactly one
        ' more is expected.
        Dim Before As Integer = PrinterJobs()
        ' Accept presses the print dialog's accept button or else its OK button; Single then
        ' asserts that no other dialog appeared.
        Dim Shown As List(Of String) = Ui.Answering(Sub() Report.MnuFilePrint.PerformClick(), AddressOf Ui.Accept)
        Assert.Single(Shown)
        Assert.Equal(Before + 1, PrinterJobs())
    End Sub

    ''' <summary>
    ''' The number of jobs CUPS has taken, done or not.
    ''' </summary>
    Private Function PrinterJobs() As Integer
        ' With -W all, finished jobs are listed too, so a job that completes before the second
        ' count is still counted.
        Dim Info As New Diagnostics.ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Lpstat As Diagnostics.Process = Diagnostics.Process.Start(Info)
            Dim Lines As String = Lpstat.StandardOutput.ReadToEnd()
            Lpstat.WaitForExit()
            ' Empty entries are dropped, so empty output counts as zero jobs.
            Return Lines.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Using
    End Function

    <Fact>
    Public Sub PagingOnlyReportPrintsThePagingText()
        Dim Main As FrmMain = Ui.StartMain()
        ' Use 1 is paging only, so the walk skips the music step.
        Ui.ToStep5(Main, 1).Button1.PerformClick()
        Dim Report As FrmPrintPreview = Ui.Child(Of FrmPrintPreview)(Main)
        Dim Config As NewSpkrConfig = Main.MdiChildren.OfType(Of WizConfig6)().Last().NewSpeakerConfig
        Dim WithText As Bitmap = Page(Report)
        ' The page is rendered again after the text is cleared, which shows that the report reads
        ' the text when it prints, not when it opens.
        Config.Config4text = ""
        Assert.False(Ui.SamePixels(WithText, Page(Report)), "the paging level's text is not on the page")
    End Sub

    <Fact>
    Public Sub MetricSpacingIsPrintedToTwoDecimalsAsOnStep5()
        Dim Main As FrmMain = Ui.StartMain("metric")
        Dim Step5 As WizConfig6 = Ui.ToStep5(Main, 0, Area:="100", Height:="3")
        Step5.Button1.PerformClick()
        Dim Report As FrmPrintPreview = Ui.Child(Of FrmPrintPreview)(Main)
        Dim Selected As NewSpkrConfig.ClsSpeakerModel = Step5.NewSpeakerConfig.SelectedSpeakers
        ' Reset then MoveNext puts the enumerator on the first selected speaker; the test needs at
        ' least one speaker to be selected.
        Selected.Reset()
        Selected.MoveNext()
        Dim First As NewSpkrConfig.ClsSpeaker = CType(Selected.Current, NewSpkrConfig.ClsSpeaker)
        ' 3 meters is 9.84 feet: the speakers for 9 or 10 feet, read back in meters.
        Assert.Contains(Math.Round(First.CeilingHeight, 3), {2.745, 3.05})
        ' 100 and 101 square feet are 3.05 and 3.07 meters apart, and both were 6 when rounded whole.
        First.SqFt = 100
        ' Changing SqFt on the live speaker and rendering again checks that the report computes
        ' spacing when it draws.
        Dim At100 As Bitmap = Page(Report)
        First.SqFt = 101
        Assert.False(Ui.SamePixels(At100, Page(Report)), "the spacing did not change with the speaker's area")
    End Sub

    <Fact>
    Public Sub SubwooferCalculatorReportRendersOnePage()
        Dim Main As FrmMain = Ui.StartMain()
        Ui.Answering(Sub() Main.MnuToolsSub.PerformClick(),
                     Sub(Dialog)
                         Dim Calc As WizSubConfig1 = CType(Dialog, WizSubConfig1)
                         Calc.cbSpeakers.SelectedIndex = 1
                         Calc.txtSpkrCount.Text = "12"
                         Calc.Button1.PerformClick()
                     End Sub)
        Dim Report As FrmPrintPreviewSub = Ui.Child(Of FrmPrintPreviewSub)(Main)
        Assert.Equal(1, Ui.Pages(Report.PrintPreviewControl1.Document).Length)
    End Sub

    <Fact>
    Public Sub SpeakerListReportRendersEverySpeakerOnItsPagesAgainAndAgain()
        Dim Main As FrmMain = Ui.StartMain("metric")
        Main.MnuToolsSPL.PerformClick()
        Dim Report As FrmPrintSPL = Ui.Child(Of FrmPrintSPL)(Main)
        Dim Document As PrintDocument = Report.PrintPreviewControl1.Document
        ' Over 900 catalogue rows, a few to a page.
        Dim Count As Integer = Ui.Pages(Document).Length
        Assert.InRange(Count, 100, 200)
        ' A second print must give the same count, so printing again does not carry page state
        ' over from the first run.
        Assert.Equal(Count, Ui.Pages(Document).Length)
        ' The metric spacing has two decimals: 100 and 101 square feet are 3.05 and 3.07 meters.
        Dim Config As NewSpkrConfig = CType(GetType(FrmPrintSPL).GetField("mConfigObj", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Report), NewSpkrConfig)
        Dim First As NewSpkrConfig.ClsSpeaker = Config.Speakers.Cast(Of NewSpkrConfig.ClsSpeaker)().First()
        First.SqFt = 100
        Dim At100 As Bitmap = Ui.FirstPage(Document)
        First.SqFt = 101
        Assert.False(Ui.SamePixels(At100, Ui.FirstPage(Document)), "the spacing did not change with the speaker's area")
        Report.MnuFileRevise.PerformClick()
        ' Revise Design on the speaker list opens a Step 5 form.
        Assert.NotNull(Ui.Child(Of WizConfig6)(Main))
    End Sub

    <Fact>
    Public Sub GetAllListsEveryCatalogueSpeakerOnceOnEachCall()
        Dim Config As New NewSpkrConfig
        Dim Catalogue As Integer = Config.Speakers.Count
        Assert.True(Catalogue > 100)
        Assert.Equal(Catalogue, Config.GetAll().Count)
        Assert.Equal(Catalogue, Config.GetAll().Count)
        ' A loop over a list sees all of it, after another loop and inside one.
        Dim Speakers As Collections.IEnumerable = Config.Speakers
        Assert.Equal(Catalogue, Speakers.Cast(Of Object)().Count())
        ' Take(2) runs the inner count for two outer items, each counting the whole list in a
        ' nested loop, so 2 × Catalogue shows that a nested enumeration leaves the outer one
        ' intact.
        Assert.Equal(2 * Catalogue, Speakers.Cast(Of Object)().Take(2).Sum(Function(s) Speakers.Cast(Of Object)().Count()))
    End Sub

    ''' <summary>
    ''' Renders the document afresh on each call, so the bitmap reflects the configuration as it is
    ''' now.
    ''' </summary>
    Private Function Page(ByVal Report As FrmPrintPreview) As Bitmap
        Return Ui.FirstPage(Report.PrintPreviewControl1.Document)
    End Function

End Class
