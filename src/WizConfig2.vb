''' <summary>
''' A wizard step form that lets the user pick a configuration type with three radio buttons or
''' their pictures, enter a configuration name and set two mutually exclusive low options. Callers
''' read and write these through ConfigName and the Get/Set pairs, where the type is encoded as an
''' integer. Next checks the type and name, hands the held NewSpkrConfig to
''' Globals.ShowWizardScreens and then returns OK. Previous returns Yes and Cancel returns Cancel,
''' so the caller can steer wizard navigation by the dialog result. NewSpeakerConfig should be
''' assigned before Next is pressed, otherwise Nothing is passed on.
''' </summary>
Public Class WizConfig2
    Inherits System.Windows.Forms.Form

    Public Sub New()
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
    ''' Maps the checked button to 0 for music, 1 for paging or 2 for both. If none is checked, the
    ''' local keeps its default and returns 0, the same as music.
    ''' </summary>
    Public Function GetRdo() As Integer
        Dim value As Integer
        If RdoMusic.Checked Then
            value = 0
        End If
        If RdoPaging.Checked Then
            value = 1
        End If
        If RdoBoth.Checked Then
            value = 2
        End If
        Return value

    End Function
    ''' <summary>
    ''' Any value other than 0, 1 or 2 leaves the current selection as it was.
    ''' </summary>
    Public Function SetRdo(ByVal value As Integer) As Integer
        If value = 0 Then
            RdoMusic.Checked = True
        End If
        If value = 1 Then
            RdoPaging.Checked = True
        End If
        If value = 2 Then
            RdoBoth.Checked = True
        End If
    End Function

    Public Property ConfigName() As String
        Get
            Return txtConfigName.Text
        End Get
        Set(ByVal Value As String)
            txtConfigName.Text = Value
        End Set
    End Property
    Public Function GetLowAdd() As Boolean
        Return CheckLowAdd.Checked
    End Function
    Public Function GetLowOnly() As Boolean
        Return CheckLowOnly.Checked
    End Function
    Public Function SetLowAdd(ByVal Value As Boolean) As Boolean
        CheckLowAdd.Checked = Value
    End Function
    Public Function SetLowOnly(ByVal Value As Boolean) As Boolean
        CheckLowOnly.Checked = Value
    End Function

    Private Sub WizConfig2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' A missing type is reported before a missing name. Trim makes a name of only spaces count
        ' as empty, for example "  " has length 0 after trimming.
        If RdoBoth.Checked = False And RdoMusic.Checked = False And RdoPaging.Checked = False Then
            MessageBox.Show("A configuration type must be selected", "Attention required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf Len(Trim(txtConfigName.Text)) = 0 Then
            MessageBox.Show("A configuration Name must be entered", "Attention required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Globals.ShowWizardScreens(mNewSpeakerConfig, False, True, False, Me)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        ' Yes is used instead of OK so the caller can tell Previous apart from Next.
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
    End Sub


    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Setting DialogResult already hides a modal form, so Close only adds to that here.
        Me.Close()
    End Sub

    Private Sub CheckLowAdd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLowAdd.CheckedChanged
        ' Unchecking the other box raises its CheckedChanged, but that handler then sees only one
        ' box checked and does nothing, so the handlers do not loop.
        If CheckLowAdd.Checked = True And CheckLowOnly.Checked = True Then
            CheckLowOnly.Checked = False
        End If
    End Sub

    Private Sub CheckLowOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLowOnly.CheckedChanged
        If CheckLowOnly.Checked = True And CheckLowAdd.Checked = True Then
            CheckLowAdd.Checked = False
        End If
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' Toggling here still goes through the CheckedChanged handlers, so the two boxes stay
        ' exclusive.
        CheckLowAdd.Checked = Not CheckLowAdd.Checked

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        CheckLowOnly.Checked = Not CheckLowOnly.Checked
    End Sub

    Private Sub imgmusic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgmusic.Click
        RdoMusic.Checked = True
    End Sub

    Private Sub imgpaging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgpaging.Click
        RdoPaging.Checked = True
    End Sub

    Private Sub imgboth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgboth.Click
        RdoBoth.Checked = True
    End Sub
End Class
