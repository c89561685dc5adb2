Partial Class frmPreferences
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
        FormsCollection.Forms.Remove(Me)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoEnglish As System.Windows.Forms.RadioButton
    Friend WithEvents RdoMetric As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLH As System.Windows.Forms.TextBox
    Friend WithEvents lblByUnits As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents chkWelcome As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmPreferences))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RdoMetric = New System.Windows.Forms.RadioButton
        Me.RdoEnglish = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLH = New System.Windows.Forms.TextBox
        Me.lblByUnits = New System.Windows.Forms.Label
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.chkWelcome = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RdoMetric)
        Me.GroupBox1.Controls.Add(Me.RdoEnglish)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(32, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(168, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Units"
        '
        'RdoMetric
        '
        Me.RdoMetric.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoMetric.Location = New System.Drawing.Point(96, 32)
        Me.RdoMetric.Name = "RdoMetric"
        Me.RdoMetric.Size = New System.Drawing.Size(64, 24)
        Me.RdoMetric.TabIndex = 1
        Me.RdoMetric.Text = "Metric"
        '
        'RdoEnglish
        '
        Me.RdoEnglish.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoEnglish.Location = New System.Drawing.Point(16, 32)
        Me.RdoEnglish.Name = "RdoEnglish"
        Me.RdoEnglish.Size = New System.Drawing.Size(64, 24)
        Me.RdoEnglish.TabIndex = 0
        Me.RdoEnglish.Text = "English"
        '
        'Label1
        '
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(32, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Listener Height"
        Me.Label1.Visible = False
        '
        'txtLH
        '
        Me.txtLH.Enabled = False
        Me.txtLH.Location = New System.Drawing.Point(112, 100)
        Me.txtLH.Name = "txtLH"
        Me.txtLH.Size = New System.Drawing.Size(32, 20)
        Me.txtLH.TabIndex = 2
        Me.txtLH.Text = ""
        Me.txtLH.Visible = False
        '
        'lblByUnits
        '
        Me.lblByUnits.Location = New System.Drawing.Point(160, 104)
        Me.lblByUnits.Name = "lblByUnits"
        Me.lblByUnits.Size = New System.Drawing.Size(48, 16)
        Me.lblByUnits.TabIndex = 3
        Me.lblByUnits.Visible = False
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.ForeColor = System.Drawing.Color.Black
        Me.BtnOK.Location = New System.Drawing.Point(32, 232)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.TabIndex = 4
        Me.BtnOK.Text = "OK"
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.Color.Black
        Me.BtnCancel.Location = New System.Drawing.Point(120, 232)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.TabIndex = 5
        Me.BtnCancel.Text = "Cancel"
        '
        'chkWelcome
        '
        Me.chkWelcome.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWelcome.Location = New System.Drawing.Point(32, 152)
        Me.chkWelcome.Name = "chkWelcome"
        Me.chkWelcome.Size = New System.Drawing.Size(192, 24)
        Me.chkWelcome.TabIndex = 6
        Me.chkWelcome.Text = "Show Welcome screen at startup"
        '
        'frmPreferences
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(230, Byte), CType(230, Byte), CType(230, Byte))
        Me.ClientSize = New System.Drawing.Size(232, 285)
        Me.Controls.Add(Me.chkWelcome)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.lblByUnits)
        Me.Controls.Add(Me.txtLH)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPreferences"
        Me.ShowInTaskbar = False
        Me.Text = "Preferences"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
