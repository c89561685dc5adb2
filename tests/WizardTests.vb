''' <summary>
''' These xUnit tests drive a configuration wizard whose steps appear as MDI children of FrmMain, by
''' clicking its buttons and menus and reading labels and fields. They check three things: that Next
''' and Previous follow the route chosen on the first step, that steps refuse to move on without the
''' answer they need, and that a saved configuration reopens on Step 5 while an empty file is
''' refused. Screen reads the screen on show and adds to the shared Cut list as it goes, and the
''' route theory asserts Cut is empty at the end. Dispose runs after every test, because xUnit
''' builds a new instance for each test.
''' </summary>
Public Class WizardTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    ''' <summary>
    ''' The buttons cut off at the bottom of the screens that Screen saw.
    ''' </summary>
    Private Cut As New List(Of String)

    ''' <summary>
    ''' The screen on show, by its form name.
    ''' </summary>
    Private Function Screen(ByVal Main As FrmMain) As String
        ' Lets pending window messages run first, so the form opened by the last click is already
        ' among the MDI children when they are read.
        Application.DoEvents()
        ' Cut keeps growing across every call in one test, so the single Assert.Empty at the end
        ' covers every screen visited.
        Cut.AddRange(Ui.CutButtons(Main.MdiChildren.Last()))
        Return Main.MdiChildren.Last().Name
    End Function

    ''' <summary>
    ''' Each row pairs a first-step choice with the forward route: Use 0 skips WizConfig4, Use 1
    ''' skips WizConfig3, and Use 2 visits both.
    ''' </summary>
    <Theory>
    <InlineData(0, "WizConfig2 WizConfig3 WizConfig5 WizConfig6")>
    <InlineData(1, "WizConfig2 WizConfig4 WizConfig5 WizConfig6")>
    <InlineData(2, "WizConfig2 WizConfig3 WizConfig4 WizConfig5 WizConfig6")>
    Public Sub NextAndPreviousFollowTheUse(ByVal Use As Integer, ByVal Route As String)
        Dim Main As FrmMain = Ui.StartMain()
        Dim Step5 As WizConfig6 = Ui.ToStep5(Main, Use, Music:=90, Paging:=75, Area:="1000", Height:="10")
        ' A single child at Step 5 shows that each step replaces the one before it instead of
        ' stacking on top of it.
        Assert.Single(Main.MdiChildren)
        Assert.Equal("CSC New Configuration Step 5 Project: Hall", Step5.Text)
        Assert.Equal("Sq Ft 1000 X Height 10 feet", Step5.lblRoomDim.Text)
        Assert.StartsWith("Speaker Option #1: ", Step5.lblSpeakerModel1.Text)

        ' Screens are collected while walking backward and reversed at the end. For Use 1 the list
        ' is WizConfig6, WizConfig5, WizConfig4, WizConfig2, which reverses to that row's route.
        Dim Back As New List(Of String) From {Screen(Main)}
        Step5.BtnPrev.PerformClick()
        Back.Add(Screen(Main))
        Dim Step4 As WizConfig5 = Ui.Child(Of WizConfig5)(Main)
        Assert.Equal("1000", Step4.txtArea.Text)
        Step4.BtnPrev.PerformClick()
        Back.Add(Screen(Main))
        ' Only Use 2 passes through both sound screens, so it needs one extra Previous click.
        If Use = 2 Then
            Ui.Child(Of WizConfig4)(Main).BtnPrev.PerformClick()
            Back.Add(Screen(Main))
        End If
        If Use <> 1 Then
            ' These check that answers given on the way forward survive going back: Music 90 on
            ' WizConfig3, or Paging 75 on WizConfig4 for Use 1.
            Assert.Equal(90, Ui.Child(Of WizConfig3)(Main).GetRdo())
            Ui.Child(Of WizConfig3)(Main).BtnPrev.PerformClick()
        Else
            Assert.Equal(75, Ui.Child(Of WizConfig4)(Main).GetRdo())
            Ui.Child(Of WizConfig4)(Main).BtnPrev.PerformClick()
        End If
        Back.Add(Screen(Main))
        Back.Reverse()
        Assert.Equal(Route, String.Join(" ", Back))
        Assert.Empty(Cut)
        Assert.Equal("Hall", Ui.Child(Of WizConfig2)(Main).txtConfigName.Text)
        Assert.Single(Main.MdiChildren)
    End Sub

    <Fact>
    Public Sub StepsRefuseToGoOnWithoutTheirAnswer()
        Dim Main As FrmMain = Ui.StartMain()
        Main.MnuFileNew.PerformClick()
        Dim Step1 As WizConfig2 = Ui.Child(Of WizConfig2)(Main)
        ' Choice 1 leads next to WizConfig4, the paging screen, shown as Step 3.
        Step1.SetRdo(1)
        Assert.Equal({"Attention required: A configuration Name must be entered"}, Ui.Messages(Sub() Step1.BtnNext.PerformClick()))
        Assert.Equal("WizConfig2", Screen(Main))

        Step1.txtConfigName.Text = "Hall"
        Step1.BtnNext.PerformClick()
        Dim Step3 As WizConfig4 = Ui.Child(Of WizConfig4)(Main)
        Assert.Equal("CSC New Configuration Step 3 Project: Hall", Step3.Text)
        Assert.Contains("Level of Paging must be selected", Ui.Messages(Sub() Step3.BtnNext.PerformClick()).Single())
        Assert.Equal("WizConfig4", Screen(Main))

        Step3.SetRdo(100)
        Assert.Equal("100 dB", Step3.getRdoText())
        Step3.BtnNext.PerformClick()
        Dim Step4 As WizConfig5 = Ui.Child(Of WizConfig5)(Main)
        Assert.Equal("Ceiling height (feet):", Step4.lblHeight.Text)
        Step4.txtHeight.Text = "10"
        ' The area is left empty while the height is valid, so only the area check can fail; then
        ' the area is valid and the height is not a number, so only the height check can fail.
        Assert.Contains("floor area must be a number above 0", Ui.Messages(Sub() Step4.BtnNext.PerformClick()).Single())
        Step4.txtArea.Text = "500"
        Step4.txtHeight.Text = "ten"
        Assert.Contains("ceiling height must be a number above 0", Ui.Messages(Sub() Step4.BtnNext.PerformClick()).Single())
        Assert.Equal("WizConfig5", Screen(Main))
    End Sub

    <Fact>
    Public Sub SavedConfigurationOpensOnStep5()
        Dim Main As FrmMain = Ui.StartMain()
        ' A random folder under the temp path keeps this test's files apart from other runs.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Dim File As String = IO.Path.Combine(Folder, "Hall.csc")
        Dim Saved As WizConfig6 = Ui.ToStep5(Main, 1, Paging:=90, Area:="750", Height:="12")
        Ui.Answering(Sub() Saved.BtnSave.PerformClick(), Sub(Dialog) Ui.ChooseFile(Dialog, File))
        Assert.True(IO.File.Exists(File))
        ' Cancel on Step 5 closes the wizard, which leaves no MDI children before the file is
        ' reopened.
        Saved.BtnCancel.PerformClick()
        Assert.Empty(Main.MdiChildren)

        Ui.Answering(Sub() Main.MnuFileOpen.PerformClick(), Sub(Dialog) Ui.ChooseFile(Dialog, File))
        Dim Opened As WizConfig6 = Ui.Child(Of WizConfig6)(Main)
        Assert.Equal("CSC New Configuration Step 5 Project: Hall", Opened.Text)
        ' Use 1 was chosen when saving, and it comes back as "Paging Only".
        Assert.Equal("Paging Only", Opened.lblConfigType.Text)
        Assert.Equal("90 dB", Opened.lblDesiredSound.Text)
        Assert.Equal("Sq Ft 750 X Height 12 feet", Opened.lblRoomDim.Text)
        Assert.Equal(Saved.lblSpeaker1.Text, Opened.lblSpeaker1.Text)

        ' An empty file is refused with a message, and no Step 5 opens.
        Opened.BtnCancel.PerformClick()
        Dim Empty As String = IO.Path.Combine(Folder, "Empty.csc")
        IO.File.WriteAllText(Empty, "")
        Dim Shown As List(Of String) = Ui.Answering(Sub() Main.MnuFileOpen.PerformClick(),
                                                    Sub(Dialog)
                                                        ' The callback decides by what the window holds: a
                                                        ' window with a ComboBox gets the empty file chosen,
                                                        ' and any other window is closed.
                                                        If Ui.AllControls(Dialog).OfType(Of ComboBox)().Any() Then Ui.ChooseFile(Dialog, Empty) Else Dialog.Close()
                                                    End Sub)
        ' The last text shown is the refusal, and the empty MDI list confirms that no Step 5
        ' opened.
        Assert.EndsWith("Error opening configuration, please verify that the file is a saved configuration", Shown.Last())
        Assert.Empty(Main.MdiChildren)
    End Sub

End Class
