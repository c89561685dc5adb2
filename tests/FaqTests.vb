''' <summary>
''' Opens Help &gt; FAQ from a started main form and checks the instructions window: its title, its
''' list of sections, and that choosing a section swaps the text shown. The second test puts a
''' recording shell script named xdg-open first on PATH, so the print button and the menu item hand
''' the PDF path to that script instead of a viewer, and the recorded arguments are read back
''' afterwards. Dispose closes every form after each test and fails the test if a dialog was left
''' unanswered.
''' </summary>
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
        ' Section 3 is chosen before section 0, so the second check proves the text follows a new
        ' selection rather than only showing what was loaded first.
        Faq.LstFaq.SelectedIndex = 3
        Assert.StartsWith("Type the floor area", Faq.txtFaq.Text)
        Faq.LstFaq.SelectedIndex = 0
        Assert.StartsWith("Choose File > New Configuration", Faq.txtFaq.Text)
    End Sub

    <Fact>
    Public Sub PdfButtonAndPrintMenuHandOverTheInstructionsPdf()
        ' A recording opener first on the PATH: it appends its arguments to a file.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Dim Opener As String = IO.Path.Combine(Folder, "xdg-open")
        Dim Opened As String = IO.Path.Combine(Folder, "opened")
        IO.File.WriteAllText(Opener, "#!/bin/sh" & vbLf & "echo ""$@"" >> '" & Opened & "'" & vbLf)
        ' The script must be executable to be found on PATH, and WaitForExit makes sure chmod has
        ' finished before any click can run it.
        Diagnostics.Process.Start("chmod", "+x """ & Opener & """").WaitForExit()
        Dim Path As String = Environment.GetEnvironmentVariable("PATH")
        ' Prepended with the Unix ':' separator so this script is found before any system opener;
        ' the Finally below restores the old value even if a click throws.
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & Path)
        Try
            Dim Main As FrmMain = Ui.StartMain()
            Main.MnuHelpFAQ.PerformClick()
            Dim Faq As FrmFAQ = Ui.Child(Of FrmFAQ)(Main)
            Assert.Empty(Ui.Messages(Sub() Faq.BtnPrint.PerformClick()))
            Assert.Empty(Ui.Messages(Sub() Faq.MenuItem1.PerformClick()))
        Finally
            Environment.SetEnvironmentVariable("PATH", Path)
        End Try
        Dim Waited As Integer = 0
        ' Polls every 100 ms, up to 10000 ms in all, for two lines, one per click; past the limit
        ' the assertions below report whatever was written.
        Do Until (IO.File.Exists(Opened) AndAlso IO.File.ReadAllLines(Opened).Length >= 2) OrElse Waited >= 10000
            Threading.Thread.Sleep(100)
            Waited += 100
        Loop
        Dim Pdf As String = IO.Path.Combine(Application.StartupPath, "CSCInstructions.pdf")
        ' Each click must pass exactly one argument, the absolute path of the PDF beside the
        ' program, which echo writes as one line.
        Assert.Equal({Pdf, Pdf}, IO.File.ReadAllLines(Opened))
        Assert.StartsWith("%PDF", IO.File.ReadAllText(Pdf))
    End Sub

End Class
