<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizConfig4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Rdo60 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo65 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo70 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo75 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo80 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo85 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo90 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo95 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo100 As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.BtnPrev = New System.Windows.Forms.Button
        Me.BtnNext = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Rdo60 = New System.Windows.Forms.RadioButton
        Me.Rdo65 = New System.Windows.Forms.RadioButton
        Me.Rdo70 = New System.Windows.Forms.RadioButton
        Me.Rdo75 = New System.Windows.Forms.RadioButton
        Me.Rdo80 = New System.Windows.Forms.RadioButton
        Me.Rdo85 = New System.Windows.Forms.RadioButton
        Me.Rdo90 = New System.Windows.Forms.RadioButton
        Me.Rdo95 = New System.Windows.Forms.RadioButton
        Me.Rdo100 = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnPrev
        '
        Me.BtnPrev.Location = New System.Drawing.Point(472, 600)
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.TabIndex = 10
        Me.BtnPrev.Text = "Previous"
        '
        'BtnNext
        '
        Me.BtnNext.Location = New System.Drawing.Point(560, 600)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.TabIndex = 11
        Me.BtnNext.Text = "Next"
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(344, 600)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.TabIndex = 12
        Me.BtnCancel.Text = "Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.Rdo60)
        Me.GroupBox1.Controls.Add(Me.Rdo65)
        Me.GroupBox1.Controls.Add(Me.Rdo70)
        Me.GroupBox1.Controls.Add(Me.Rdo75)
        Me.GroupBox1.Controls.Add(Me.Rdo80)
        Me.GroupBox1.Controls.Add(Me.Rdo85)
        Me.GroupBox1.Controls.Add(Me.Rdo90)
        Me.GroupBox1.Controls.Add(Me.Rdo95)
        Me.GroupBox1.Controls.Add(Me.Rdo100)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(192, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 300)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Paging Level:"
        '
        'Rdo100
        '
        Me.Rdo100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo100.Location = New System.Drawing.Point(24, 32)
        Me.Rdo100.Name = "Rdo100"
        Me.Rdo100.Size = New System.Drawing.Size(200, 24)
        Me.Rdo100.TabIndex = 8
        Me.Rdo100.Text = "100 dB"
        '
        'Rdo95
        '
        Me.Rdo95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo95.Location = New System.Drawing.Point(24, 60)
        Me.Rdo95.Name = "Rdo95"
        Me.Rdo95.Size = New System.Drawing.Size(200, 24)
        Me.Rdo95.TabIndex = 7
        Me.Rdo95.Text = "95 dB"
        '
        'Rdo90
        '
        Me.Rdo90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo90.Location = New System.Drawing.Point(24, 88)
        Me.Rdo90.Name = "Rdo90"
        Me.Rdo90.Size = New System.Drawing.Size(200, 24)
        Me.Rdo90.TabIndex = 6
        Me.Rdo90.Text = "90 dB"
        '
        'Rdo85
        '
        Me.Rdo85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo85.Location = New System.Drawing.Point(24, 116)
        Me.Rdo85.Name = "Rdo85"
        Me.Rdo85.Size = New System.Drawing.Size(200, 24)
        Me.Rdo85.TabIndex = 5
        Me.Rdo85.Text = "85 dB"
        '
        'Rdo80
        '
        Me.Rdo80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo80.Location = New System.Drawing.Point(24, 144)
        Me.Rdo80.Name = "Rdo80"
        Me.Rdo80.Size = New System.Drawing.Size(200, 24)
        Me.Rdo80.TabIndex = 4
        Me.Rdo80.Text = "80 dB"
        '
        'Rdo75
        '
        Me.Rdo75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo75.Location = New System.Drawing.Point(24, 172)
        Me.Rdo75.Name = "Rdo75"
        Me.Rdo75.Size = New System.Drawing.Size(200, 24)
        Me.Rdo75.TabIndex = 3
        Me.Rdo75.Text = "75 dB"
        '
        'Rdo70
        '
        Me.Rdo70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo70.Location = New System.Drawing.Point(24, 200)
        Me.Rdo70.Name = "Rdo70"
        Me.Rdo70.Size = New System.Drawing.Size(200, 24)
        Me.Rdo70.TabIndex = 2
        Me.Rdo70.Text = "70 dB"
        '
        'Rdo65
        '
        Me.Rdo65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo65.Location = New System.Drawing.Point(24, 228)
        Me.Rdo65.Name = "Rdo65"
        Me.Rdo65.Size = New System.Drawing.Size(200, 24)
        Me.Rdo65.TabIndex = 1
        Me.Rdo65.Text = "65 dB"
        '
        'Rdo60
        '
        Me.Rdo60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdo60.Location = New System.Drawing.Point(24, 256)
        Me.Rdo60.Name = "Rdo60"
        Me.Rdo60.Size = New System.Drawing.Size(200, 24)
        Me.Rdo60.TabIndex = 0
        Me.Rdo60.Text = "60 dB"
        '
        'WizConfig4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnPrev)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizConfig4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CSC New Configuration Step 3"
        Me.ClientSize = New System.Drawing.Size(654, 627)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
