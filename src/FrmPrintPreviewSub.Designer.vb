<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintPreviewSub
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmPrintPreviewSub))
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MnuFile = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MnuFilePrint = New System.Windows.Forms.MenuItem
        Me.MnuZoom = New System.Windows.Forms.MenuItem
        Me.MnuZm200 = New System.Windows.Forms.MenuItem
        Me.MnuZm100 = New System.Windows.Forms.MenuItem
        Me.mnuZm75 = New System.Windows.Forms.MenuItem
        Me.mnuZm50 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtZoom = New System.Windows.Forms.TextBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(8, 40)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(600, 544)
        Me.PrintPreviewControl1.TabIndex = 0
        Me.PrintPreviewControl1.Zoom = 0.3
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuFile, Me.MnuZoom})
        '
        'MnuFile
        '
        Me.MnuFile.Index = 0
        Me.MnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MnuFilePrint})
        Me.MnuFile.MergeOrder = 10
        Me.MnuFile.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MnuFile.Text = "File"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MergeOrder = 20
        Me.MenuItem1.Text = "Revise Design"
        '
        'MnuFilePrint
        '
        Me.MnuFilePrint.Index = 1
        Me.MnuFilePrint.MergeOrder = 30
        Me.MnuFilePrint.Text = "Print"
        '
        'MnuZoom
        '
        Me.MnuZoom.Index = 1
        Me.MnuZoom.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuZm200, Me.MnuZm100, Me.mnuZm75, Me.mnuZm50})
        Me.MnuZoom.MergeOrder = 25
        Me.MnuZoom.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.MnuZoom.Text = "Zoom"
        '
        'MnuZm200
        '
        Me.MnuZm200.Index = 0
        Me.MnuZm200.Text = "200%"
        '
        'MnuZm100
        '
        Me.MnuZm100.Index = 1
        Me.MnuZm100.Text = "100%"
        '
        'mnuZm75
        '
        Me.mnuZm75.Index = 2
        Me.mnuZm75.Text = "75%"
        '
        'mnuZm50
        '
        Me.mnuZm50.Index = 3
        Me.mnuZm50.Text = "50%"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 101)
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'txtZoom
        '
        Me.txtZoom.Location = New System.Drawing.Point(296, 3)
        Me.txtZoom.Name = "txtZoom"
        Me.txtZoom.Size = New System.Drawing.Size(40, 20)
        Me.txtZoom.TabIndex = 49
        Me.txtZoom.Text = ""
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(64, 3)
        Me.TrackBar1.Maximum = 300
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(232, 45)
        Me.TrackBar1.TabIndex = 48
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(344, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 16)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "%"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Zoom"
        '
        'FrmPrintPreviewSub
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(672, 589)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Controls.Add(Me.txtZoom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmPrintPreviewSub"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmPrintPreview"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MnuZm200 As System.Windows.Forms.MenuItem
    Friend WithEvents MnuZm100 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuZm75 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MnuFilePrint As System.Windows.Forms.MenuItem
    Friend WithEvents MnuZoom As System.Windows.Forms.MenuItem
    Friend WithEvents mnuZm50 As System.Windows.Forms.MenuItem
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtZoom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem

End Class
