<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user would: the real main form, menus and buttons, and the modal
''' dialogs the program opens, answered from a timer while they run.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Stores the settings the main form reads at its start, so that it opens no dialog.
    ''' </summary>
    Public Sub Store(ByVal Units As String, Optional ByVal LH As String = "4", Optional ByVal Welcome As String = "0")
        Dim Err As String = ""
        If Not Globals.CheckRegExists() Then Globals.CreateRegistryHive(Err)
        Globals.WriteRegistryEntry("UNITS", Units, Err)
        Globals.WriteRegistryEntry("LH", LH, Err)
        Globals.WriteRegistryEntry("Welcome", Welcome, Err)
    End Sub

    Public Function StartMain(Optional ByVal Units As String = "english") As FrmMain
        Store(Units)
        Dim Main As New FrmMain
        Main.Show()
        Application.DoEvents()
        Watch()
        Return Main
    End Function

    Private WithEvents Watchdog As Timer
    Private Unexpected As New List(Of String)
    Private Lingering As New HashSet(Of Form)
    Private Answered As New HashSet(Of Form)

    ''' <summary>
    ''' Closes a modal dialog that nothing answers, so that a failing test ends instead of waiting
    ''' for a click; CloseAll then fails the test with the dialog's text.
    ''' </summary>
    Private Sub Watch()
        If Watchdog Is Nothing Then Watchdog = New Timer With {.Interval = 1500}
        Watchdog.Start()
    End Sub

    Private Sub Watchdog_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watchdog.Tick
        Dim Open As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso Not Answered.Contains(f)).ToList()
        For Each Dialog As Form In Open.Where(Function(f) Lingering.Contains(f)).ToList()
            Unexpected.Add(Describe(Dialog))
            Dialog.Close()
        Next
        Lingering = New HashSet(Of Form)(Open)
    End Sub

    ''' <summary>
    ''' A dialog's caption and text. Mono's message box draws its text itself, from a field.
    ''' </summary>
    Private Function Describe(ByVal Dialog As Form) As String
        Dim Message As Reflection.FieldInfo = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If Message IsNot Nothing Then Return Dialog.Text & ": " & CStr(Message.GetValue(Dialog))
        Return Dialog.Text & ": " & String.Join(" ", Dialog.Controls.Cast(Of Control)().Select(Function(c) c.Text))
    End Function

    ''' <summary>
    ''' The newest MDI child of the given type, or Nothing.
    ''' </summary>
    Public Function Child(Of T As Form)(ByVal Main As Form) As T
        Application.DoEvents()
        Return Main.MdiChildren.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>
    ''' Runs Act while a timer hands each modal dialog that opens to Answer, which must close it.
    ''' Returns the dialogs' captions and texts, in the order they opened.
    ''' </summary>
    Public Function Answering(ByVal Act As Action, ByVal Answer As Action(Of Form)) As List(Of String)
        Dim Seen As New List(Of String)
        AnswerEach(Act, Answer, Seen)
        Return Seen
    End Function

    ''' <summary>
    ''' A timer does not tick again while its own handler waits on a dialog, so the answer to each
    ''' dialog runs with a timer of its own, for the dialogs that it opens in turn.
    ''' </summary>
    Private Sub AnswerEach(ByVal Act As Action, ByVal Answer As Action(Of Form), ByVal Seen As List(Of String))
        Dim Tick As New Timer With {.Interval = 100}
        AddHandler Tick.Tick, Sub()
                                  For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                      If Dialog.Modal AndAlso Dialog.Visible AndAlso Answered.Add(Dialog) Then
                                          Seen.Add(Describe(Dialog))
                                          AnswerEach(Sub() Answer(Dialog), Answer, Seen)
                                      End If
                                  Next
                              End Sub
        Tick.Start()
        Try
            Act()
        Finally
            Tick.Stop()
            Tick.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs Act and closes every message box it shows, returning their texts.
    ''' </summary>
    Public Function Messages(ByVal Act As Action) As List(Of String)
        Return Answering(Act, Sub(Dialog) Dialog.Close())
    End Function

    ''' <summary>
    ''' Walks File > New Configuration from Step 1 to Step 5 for the given use (0 music, 1 paging,
    ''' 2 both), pressing Next on each screen, and returns Step 5.
    ''' </summary>
    Public Function ToStep5(ByVal Main As FrmMain, ByVal Use As Integer, Optional ByVal Music As Integer = 85, Optional ByVal Paging As Integer = 80,
                            Optional ByVal Area As String = "1000", Optional ByVal Height As String = "10",
                            Optional ByVal LowAdd As Boolean = False, Optional ByVal LowOnly As Boolean = False) As WizConfig6
        Main.MnuFileNew.PerformClick()
        Dim Step1 As WizConfig2 = Child(Of WizConfig2)(Main)
        Step1.SetRdo(Use)
        Step1.txtConfigName.Text = "Hall"
        Step1.CheckLowAdd.Checked = LowAdd
        Step1.CheckLowOnly.Checked = LowOnly
        Step1.BtnNext.PerformClick()
        If Use <> 1 Then
            Dim Step2 As WizConfig3 = Child(Of WizConfig3)(Main)
            Step2.SetRdo(Music)
            Step2.BtnNext.PerformClick()
        End If
        If Use <> 0 Then
            Dim Step3 As WizConfig4 = Child(Of WizConfig4)(Main)
            Step3.SetRdo(Paging)
            Step3.BtnNext.PerformClick()
        End If
        Dim Step4 As WizConfig5 = Child(Of WizConfig5)(Main)
        Step4.txtArea.Text = Area
        Step4.txtHeight.Text = Height
        Step4.BtnNext.PerformClick()
        Return Child(Of WizConfig6)(Main)
    End Function

    ''' <summary>
    ''' Renders a report's document as a preview and returns its pages.
    ''' </summary>
    Public Function Pages(ByVal Document As PrintDocument) As PreviewPageInfo()
        Dim Preview As New PreviewPrintController
        Document.PrintController = Preview
        Document.Print()
        Return Preview.GetPreviewPageInfo()
    End Function

    ''' <summary>
    ''' The first page of a report's document, as a bitmap.
    ''' </summary>
    Public Function FirstPage(ByVal Document As PrintDocument) As Bitmap
        Return New Bitmap(Pages(Document)(0).Image)
    End Function

    Public Function SamePixels(ByVal A As Bitmap, ByVal B As Bitmap) As Boolean
        For X As Integer = 0 To A.Width - 1 Step 2
            For Y As Integer = 0 To A.Height - 1 Step 2
                If A.GetPixel(X, Y) <> B.GetPixel(X, Y) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Types a path in a file dialog's name box and presses Save or Open.
    ''' </summary>
    Public Sub ChooseFile(ByVal Dialog As Form, ByVal Path As String)
        AllControls(Dialog).OfType(Of ComboBox)().First(Function(c) Not c.Text.Contains("(*.csc)")).Text = Path
        AllControls(Dialog).OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks a link label's first link, as the mouse would.
    ''' </summary>
    Public Sub ClickLink(ByVal Link As LinkLabel)
        Dim OnLinkClicked As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        OnLinkClicked.Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
    End Sub

    ''' <summary>
    ''' Presses a dialog's OK button.
    ''' </summary>
    Public Sub Accept(ByVal Dialog As Form)
        If Dialog.AcceptButton IsNot Nothing Then
            Dialog.AcceptButton.PerformClick()
        Else
            AllControls(Dialog).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The visible buttons of a shown form that reach below its client area.
    ''' </summary>
    Public Function CutButtons(ByVal Shown As Form) As List(Of String)
        Return AllControls(Shown).OfType(Of Button)().Where(Function(b) b.Visible AndAlso Shown.PointToClient(b.Parent.PointToScreen(New Point(0, b.Bottom))).Y > Shown.ClientSize.Height).Select(Function(b) Shown.Name & "." & b.Name).ToList()
    End Function

    Public Function AllControls(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Sub CloseAll()
        If Watchdog IsNot Nothing Then Watchdog.Stop()
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
        Application.DoEvents()
        Dim Left As String = String.Join(" | ", Unexpected)
        Unexpected.Clear()
        Answered.Clear()
        If Left <> "" Then Throw New Xunit.Sdk.XunitException("unanswered dialog: " & Left)
    End Sub

End Module
