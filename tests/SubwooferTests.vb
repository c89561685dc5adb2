''' <summary>
''' Exercises the subwoofer calculator opened from Tools: its counts for two taps of one speaker and
''' how they round, its refusal of a non-numeric count, the report it opens, revising back to the
''' calculator, and the information links. WithCalculator and Answering hand each modal dialog to a
''' callback on a timer, so the calculator and any message box it raises are answered while they are
''' open. Values are read inside the callbacks and asserted once the dialogs have closed. Dispose
''' closes all forms and fails a test that left a dialog unanswered.
''' </summary>
Public Class SubwooferTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    ''' <summary>
    ''' Opens Tools > Subwoofer Calculator and hands it to Use, closing every message box it shows;
    ''' returns the messages.
    ''' </summary>
    Private Function WithCalculator(ByVal Main As FrmMain, ByVal Use As Action(Of WizSubConfig1)) As List(Of String)
        ' The calculator itself goes to Use; any other dialog, such as a message box raised from
        ' inside Use, is closed.
        Dim Shown As List(Of String) = Ui.Answering(Sub() Main.MnuToolsSub.PerformClick(),
                                                    Sub(Dialog)
                                                        If TypeOf Dialog Is WizSubConfig1 Then
                                                            Use(CType(Dialog, WizSubConfig1))
                                                        Else
                                                            Dialog.Close()
                                                        End If
                                                    End Sub)
        ' The first entry is the calculator's own caption and text, since it opened first, so
        ' removing it leaves only the messages.
        Shown.RemoveAt(0)
        Return Shown
    End Function

    <Fact>
    Public Sub CalculatorGivesTheSubwooferCountsAtLeastOneAndRefusesAWrongCount()
        Dim Main As FrmMain = Ui.StartMain()
        Dim Listed, Model, Extended, Superior, FewExtended, FewSuperior, ManyExtended, ManySuperior, Chosen As String
        Dim Cut As New List(Of String)
        Dim Messages As List(Of String) = WithCalculator(Main, Sub(Calc)
                                                                   ' CutButtons lists visible buttons whose bottom edge
                                                                   ' lies below the form's client area; the list must
                                                                   ' stay empty.
                                                                   Cut.AddRange(Ui.CutButtons(Calc))
                                                                   ' 8124 at its 6W tap: one subwoofer for 2 speakers, or for each speaker.
                                                                   Calc.cbSpeakers.SelectedIndex = 1
                                                                   Listed = CStr(Calc.cbSpeakers.SelectedItem)
                                                                   Calc.txtSpkrCount.Text = "12"
                                                                   Calc.BtnGenerate.PerformClick()
                                                                   Model = Calc.lblModel.Text
                                                                   Extended = Calc.txtNumSubWoofers.Text
                                                                   ' With one subwoofer for 2 speakers, 12 speakers
                                                                   ' give 6; with one for each speaker they give 12.
                                                                   Superior = Calc.txtNumSubWoofersBass.Text
                                                                   ' 8124 at its 3W tap: 3 per 8 speakers, and 3 per 4.
                                                                   Calc.cbSpeakers.SelectedIndex = 2
                                                                   Calc.txtSpkrCount.Text = "1"
                                                                   ' For one speaker, 3 per 8 gives 0.375 and 3 per 4
                                                                   ' gives 0.75, and both show as 1: the count is never
                                                                   ' below one.
                                                                   Calc.BtnGenerate.PerformClick()
                                                                   FewExtended = Calc.txtNumSubWoofers.Text
                                                                   FewSuperior = Calc.txtNumSubWoofersBass.Text
                                                                   Calc.txtSpkrCount.Text = "20"
                                                                   ' For 20 speakers, 20 × 3 / 8 = 7.5 shows as 8, and
                                                                   ' 20 × 3 / 4 = 15 exactly.
                                                                   Calc.BtnGenerate.PerformClick()
                                                                   ManyExtended = Calc.txtNumSubWoofers.Text
                                                                   ManySuperior = Calc.txtNumSubWoofersBass.Text
                                                                   ' A speaker handed over once the list is filled is selected.
                                                                   Calc.UseThisSpeaker = New NewSpkrConfig().Speakers.Cast(Of NewSpkrConfig.ClsSpeaker)().First()
                                                                   Chosen = CStr(Calc.cbSpeakers.SelectedItem)
                                                                   ' A non-numeric count raises one message box, which
                                                                   ' WithCalculator closes; it is the only message
                                                                   ' expected.
                                                                   Calc.txtSpkrCount.Text = "twelve"
                                                                   Calc.BtnGenerate.PerformClick()
                                                                   ' Next closes the calculator, which the answer must
                                                                   ' do before Answering can return.
                                                                   Calc.BtnNext.PerformClick()
                                                               End Sub)
        Assert.Equal("8124 (70V/100V, non-plenum) 6W tap", Listed)
        Assert.Equal("Control 19CST Subwoofer", Model)
        Assert.Equal("6", Extended)
        Assert.Equal("12", Superior)
        Assert.Equal("1", FewExtended)
        Assert.Equal("1", FewSuperior)
        Assert.Equal("8", ManyExtended)
        Assert.Equal("15", ManySuperior)
        Assert.Equal(Listed, Chosen)
        Assert.Equal({"Error: Number of speakers must be enetered and must be numeric"}, Messages)
        Assert.Empty(Cut)
    End Sub

    <Fact>
    Public Sub ReportReviseDesignReopensTheCalculatorOnTheSameSpeaker()
        Dim Main As FrmMain = Ui.StartMain()
        WithCalculator(Main, Sub(Calc)
                                 Calc.cbSpeakers.SelectedIndex = 1
                                 Calc.txtSpkrCount.Text = "12"
                                 ' Button1 opens the report, found below as the newest MDI child.
                                 Calc.Button1.PerformClick()
                             End Sub)
        Dim Report As FrmPrintPreviewSub = Ui.Child(Of FrmPrintPreviewSub)(Main)
        Assert.Equal(1, Ui.Pages(Report.PrintPreviewControl1.Document).Length)

        Dim Speaker, Count, Extended As String
        ' MenuItem1 on the report reopens the calculator as a modal dialog, which is read in the
        ' answer before Next closes it.
        Ui.Answering(Sub() Report.MenuItem1.PerformClick(),
                     Sub(Dialog)
                         Dim Calc As WizSubConfig1 = CType(Dialog, WizSubConfig1)
                         Speaker = CStr(Calc.cbSpeakers.SelectedItem)
                         Count = Calc.txtSpkrCount.Text
                         Extended = Calc.txtNumSubWoofers.Text
                         Calc.BtnNext.PerformClick()
                     End Sub)
        Assert.Equal("8124 (70V/100V, non-plenum) 6W tap", Speaker)
        Assert.Equal("12", Count)
        ' The reopened calculator shows the same speaker and count as before, and 12 speakers
        ' again give 6.
        Assert.Equal("6", Extended)
    End Sub

    <Fact>
    Public Sub SubwooferInformationLinksShowTheNotes()
        Dim Main As FrmMain = Ui.StartMain()
        Dim Notes As List(Of String) = WithCalculator(Main, Sub(Calc)
                                                                ' ClickLink calls the protected OnLinkClicked by
                                                                ' reflection with the first link, as a mouse click
                                                                ' would; the message box it raises is recorded and
                                                                ' closed.
                                                                Ui.ClickLink(Calc.LinkLabel1)
                                                                Calc.BtnNext.PerformClick()
                                                            End Sub)
        ' Single asserts that the link raised exactly one message besides the calculator.
        Assert.StartsWith("Subwoofer Information: Subwoofer(Information)", Notes.Single())
        Dim Step5 As WizConfig6 = Ui.ToStep5(Main, 0)
        ' The Step 5 link must show the same note as the calculator's link.
        Assert.StartsWith("Subwoofer Information: Subwoofer(Information)", Ui.Messages(Sub() Ui.ClickLink(Step5.LinkLabel1)).Single())
    End Sub

End Class
