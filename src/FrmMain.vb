''' <summary>
''' The program's main MDI window. It loads the stored settings and opens the other forms from its
''' menus.
''' </summary>
Public Class FrmMain

    ''' <summary>
    ''' Runs after InitializeComponent, so the designer controls exist before the title is set. It
    ''' stores this instance in MainForm and creates a new PrintSettings object.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Text = "RENRETOR " & AppVersion
        ' The menu handlers below use MainForm as the MdiParent of their child forms, so it must
        ' be set before any menu item can be clicked.
        MainForm = Me
        PrintSettings = New Drawing.Printing.PrinterSettings
    End Sub

    ''' <summary>
    ''' Checks that the registry store exists and creates it if it does not. If creation fails, the
    ''' message returned in RtnErr is shown and loading goes on with whatever the three reads then
    ''' return.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RtnErr As String = ""
        If Not CheckRegExists() Then
            If Not CreateRegistryHive(RtnErr) Then
                MsgBox(RtnErr)
            End If
        End If
        ' The names are the ones frmPreferences writes.
        Units = GetRegistryEntry("UNITS")
        LH = GetRegistryEntry("LH")
        ShowWelcome = GetRegistryEntry("Welcome")

        ' An empty Units value is treated as a first run, so the preferences dialog opens modally
        ' before the welcome message.
        If Units = "" Then
            Using Prefs As New frmPreferences
                Prefs.ShowDialog(Me)
            End Using
        End If
        ' The welcome text appears only when the stored value is exactly "1".
        If ShowWelcome = "1" Then
            MessageBox.Show("Choose File > New Configuration to pick the ceiling speakers for a room, or File > Open Configuration to open a saved one.", "Welcome", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub MnuFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFileNew.Click
        ShowWizardScreens()
    End Sub

    Private Sub MnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFileOpen.Click
        Dim Config As New NewSpkrConfig
        ' The wizard opens only when OpenConfig returns True. Otherwise the new configuration
        ' object is dropped unused.
        If Config.OpenConfig() Then
            ShowWizardScreens(Config, True)
        End If
    End Sub

    Private Sub MnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFileExit.Click
        Close()
    End Sub

    Private Sub MnuToolsSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuToolsSub.Click
        Using SubCalc As New WizSubConfig1
            SubCalc.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MnuToolsSPL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuToolsSPL.Click
        ' This form always gets a newly built configuration, never an open one. It is shown
        ' modeless as an MDI child.
        Dim objForm As New FrmPrintSPL
        objForm.SpkrConfigObj = New NewSpkrConfig
        objForm.MdiParent = MainForm
        objForm.Show()
    End Sub

    Private Sub MnuToolsPrefs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuToolsPrefs.Click
        Using Prefs As New frmPreferences
            Prefs.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MnuHelpFAQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelpFAQ.Click
        Dim Faq As New FrmFAQ
        Faq.MdiParent = MainForm
        Faq.Show()
    End Sub

End Class
