''' <summary>
''' Step 3 of the wizard: the paging level, from 60 to 100 dB in steps of 5.
''' </summary>
Public Class WizConfig4

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private mNewSpeakerConfig As NewSpkrConfig
    Public Property NewSpeakerConfig() As NewSpkrConfig
        Get
            Return mNewSpeakerConfig
        End Get
        Set(ByVal Value As NewSpkrConfig)
            mNewSpeakerConfig = Value
        End Set
    End Property

    ''' <summary>
    ''' The options in level order: the option at index i stands for 60 + 5 * i dB.
    ''' </summary>
    Private Function Levels() As RadioButton()
        Return New RadioButton() {Rdo60, Rdo65, Rdo70, Rdo75, Rdo80, Rdo85, Rdo90, Rdo95, Rdo100}
    End Function

    ''' <summary>
    ''' Returns the chosen level in dB, or 0 when no option is checked.
    ''' </summary>
    Public Function GetRdo() As Integer
        Dim Options() As RadioButton = Levels()
        For i As Integer = 0 To Options.Length - 1
            If Options(i).Checked Then
                Return 60 + 5 * i
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Returns the chosen option's text, or Nothing when no option is checked.
    ''' </summary>
    Public Function getRdoText() As String
        For Each Level As RadioButton In Levels()
            If Level.Checked Then
                Return Level.Text
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks the option of the given level. Any other value leaves the current choice as it is.
    ''' </summary>
    Public Sub SetRdo(ByVal value As Integer)
        Dim Options() As RadioButton = Levels()
        For i As Integer = 0 To Options.Length - 1
            If value = 60 + 5 * i Then
                Options(i).Checked = True
            End If
        Next
    End Sub

    Private Sub WizConfig4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Text & " Project: " & mNewSpeakerConfig.ConfigName
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        If GetRdo() = 0 Then
            MessageBox.Show("Level of Paging must be selected", "Attention required", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Globals.ShowWizardScreens(mNewSpeakerConfig, False, True, False, Me)
        End If
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        Globals.ShowWizardScreens(mNewSpeakerConfig, False, False, True, Me)
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
