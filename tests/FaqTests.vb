Public Class FaqTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    <Fact>
    Public Sub InstructionsListTheSectionsAndShowTheChosenOne()
        Dim Main As FrmMain = Ui.StartMain()
        Main.MnuHelpFAQ.PerformClick()
        Dim Faq As FrmFAQ = Ui.Child(Of FrmFAQ)(Main)
        Assert.Equal("RENRETOR Operating Instructions", Faq.lblTitle.Text)
        Assert.True(Faq.LstFaq.Items.Count >= 5)
        Assert.Equal("Starting a new configuration", Faq.LstFaq.Items(0))
        Faq.LstFaq.SelectedIndex = 3
        Assert.StartsWith("Type the floor area", Faq.txtFaq.Text)
        Faq.LstFaq.SelectedIndex = 0
        Assert.StartsWith("Choose File > New Configuration", Faq.txtFaq.Text)
    End Sub

    <Fact>
    Public Sub PdfButtonAndPrintMenuHandOverTheInstructionsPdf()
        Dim Main As FrmMain = Ui.StartMain()
        Main.MnuHelpFAQ.PerformClick()
        Dim Faq As FrmFAQ = Ui.Child(Of FrmFAQ)(Main)
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "CSCInstructions.pdf")))
        ' Mono opens no document through Process.Start, so each hand-over ends in the form's own message.
        Assert.Single(Ui.Messages(Sub() Faq.BtnPrint.PerformClick()))
        Assert.Single(Ui.Messages(Sub() Faq.MenuItem1.PerformClick()))
    End Sub

End Class
