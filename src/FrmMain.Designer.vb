<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MnuFileNew As System.Windows.Forms.MenuItem
    Friend WithEvents MnuFileOpen As System.Windows.Forms.MenuItem
    Friend WithEvents MnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents MnuTools As System.Windows.Forms.MenuItem
    Friend WithEvents MnuToolsSub As System.Windows.Forms.MenuItem
    Friend WithEvents MnuToolsSPL As System.Windows.Forms.MenuItem
    Friend WithEvents MnuToolsPrefs As System.Windows.Forms.MenuItem
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MnuHelpFAQ As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MnuFile = New System.Windows.Forms.MenuItem
        Me.MnuFileNew = New System.Windows.Forms.MenuItem
        Me.MnuFileOpen = New System.Windows.Forms.MenuItem
        Me.MnuFileExit = New System.Windows.Forms.MenuItem
        Me.MnuTools = New System.Windows.Forms.MenuItem
        Me.MnuToolsSub = New System.Windows.Forms.MenuItem
        Me.MnuToolsSPL = New System.Windows.Forms.MenuItem
        Me.MnuToolsPrefs = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.MnuHelpFAQ = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuFile, Me.MnuTools, Me.MnuHelp})
        '
        'MnuFile
        '
        Me.MnuFile.Index = 0
        Me.MnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuFileNew, Me.MnuFileOpen, Me.MnuFileExit})
        Me.MnuFile.MergeOrder = 10
        Me.MnuFile.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MnuFile.Text = "File"
        '
        'MnuFileNew
        '
        Me.MnuFileNew.Index = 0
        Me.MnuFileNew.MergeOrder = 1
        Me.MnuFileNew.Text = "New Configuration"
        '
        'MnuFileOpen
        '
        Me.MnuFileOpen.Index = 1
        Me.MnuFileOpen.MergeOrder = 2
        Me.MnuFileOpen.Text = "Open Configuration"
        '
        'MnuFileExit
        '
        Me.MnuFileExit.Index = 2
        Me.MnuFileExit.MergeOrder = 100
        Me.MnuFileExit.Text = "Exit"
        '
        'MnuTools
        '
        Me.MnuTools.Index = 1
        Me.MnuTools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuToolsSub, Me.MnuToolsSPL, Me.MnuToolsPrefs})
        Me.MnuTools.MergeOrder = 50
        Me.MnuTools.Text = "Tools"
        '
        'MnuToolsSub
        '
        Me.MnuToolsSub.Index = 0
        Me.MnuToolsSub.Text = "Subwoofer Calculator"
        '
        'MnuToolsSPL
        '
        Me.MnuToolsSPL.Index = 1
        Me.MnuToolsSPL.Text = "Speaker List Report"
        '
        'MnuToolsPrefs
        '
        Me.MnuToolsPrefs.Index = 2
        Me.MnuToolsPrefs.Text = "Preferences"
        '
        'MnuHelp
        '
        Me.MnuHelp.Index = 2
        Me.MnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuHelpFAQ})
        Me.MnuHelp.MergeOrder = 60
        Me.MnuHelp.Text = "Help"
        '
        'MnuHelpFAQ
        '
        Me.MnuHelpFAQ.Index = 0
        Me.MnuHelpFAQ.Text = "Operating Instructions"
        '
        'FrmMain
        '
        Me.ClientSize = New System.Drawing.Size(1240, 860)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RENRETOR"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
