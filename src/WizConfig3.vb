''' <summary>
''' Collects one step of a speaker-configuration wizard: a music level chosen from nine radio
''' buttons (60 to 100 in steps of 5) and a low checkbox, for the NewSpkrConfig handed in through
''' NewSpeakerConfig. That property must be set before the form loads, because Load appends its
''' ConfigName to the title. Next refuses to continue until a level is chosen, then sets OK and
''' passes the config to Globals.ShowWizardScreens. Prev passes it with different flags and sets
''' Yes, and Cancel closes with Cancel. Callers read and restore the choices through GetRdo and
''' SetRdo and through GetLow and SetLow.
''' </summary>
Public Class WizConfig3

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    ''' <summary>
    ''' Config shared across the wizard: set by the caller, read on Load, and passed on unchanged by
    ''' Next and Prev.
    ''' </summary>
    Private mNewSpeakerConfig As NewSpkrConfig
    Public Property NewSpeakerConfig() As NewSpkrConfig
        Get
            Return mNewSpeakerConfig
        End Get
        Set(ByVal Value As NewSpkrConfig)
            mNewSpeakerConfig = Value
        End Set
    End Property

    Public Function GetLow() As Boolean
        GetLow = CheckLow.Checked
    End Function
    Public Function SetLow(ByVal Value As Boolean) As Boolean
        CheckLow.Checked = Value
    End Function

    ''' <summary>
    ''' Returns the caption of the checked level button, testing each in turn; if none is checked,
    ''' the function value stays Nothing.
    ''' </summary>
    Public Function getRdoText() As String
        If Rdo60.Checked Then
            getRdoText = Rdo60.Text
        End If
        If rdo65.Checked Then
            getRdoText = rdo65.Text
        End If
        If rdo70.Checked Then
            getRdoText = rdo70.Text
        End If
        If rdo75.Checked Then
            getRdoText = rdo75.Text
        End If
        If rdo80.Checked Then
            getRdoText = rdo80.Text
        End If
        If rdo85.Checked Then
            getRdoText = rdo85.Text
        End If
        If rdo90.Checked Then
            getRdoText = rdo90.Text
        End If
        If rdo95.Checked Then
            getRdoText = rdo95.Text
        End If
        If rdo100.Checked Then
            getRdoText = rdo100.Text
        End If
    End Function

    ''' <summary>
    ''' Maps the checked button to its number, e.g. rdo85 checked gives 85; with none checked the
    ''' Integer default 0 is returned.
    ''' </summary>
    Public Function GetRdo() As Integer
        If Rdo60.Checked Then
            GetRdo = 60
        End If
        If rdo65.Checked Then
            GetRdo = 65
        End If
        If rdo70.Checked Then
            GetRdo = 70
        End If
        If rdo75.Checked Then
            GetRdo = 75
        End If
        If rdo80.Checked Then
            GetRdo = 80
        End If
        If rdo85.Checked Then
            GetRdo = 85
        End If
        If rdo90.Checked Then
            GetRdo = 90
        End If
        If rdo95.Checked Then
            GetRdo = 95
        End If
        If rdo100.Checked Then
            GetRdo = 100
        End If
    End Function

    ''' <summary>
    ''' Checks the button whose number equals value; any other value, such as 62 or 0, leaves the
    ''' buttons as they were.
    ''' </summary>
    Public Function SetRdo(ByVal value As Integer) As Integer
        If value = 60 Then
            Rdo60.Checked = True
        End If
        If value = 65 Then
            rdo65.Checked = True
        End If
        If value = 70 Then
            rdo70.Checked = True
        End If
        If value = 75 Then
            rdo75.Checked = True
        End If
        If value = 80 Then
            rdo80.Checked = True
        End If
        If value = 85 Then
            rdo85.Checked = True
        End If
        If value = 90 Then
            rdo90.Checked = True
        End If
        If value = 95 Then
            rdo95.Checked = True
        End If
        If value = 100 Then
            rdo100.Checked = True
        End If
    End Function

    Private Sub WizConfig3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Needs NewSpeakerConfig set before the form is shown, since reading ConfigName through
        ' Nothing would raise an exception.
        Text = Text & " Project: " & mNewSpeakerConfig.ConfigName
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' Stays on this screen with a warning while no level is chosen.
        If Rdo60.Checked = False And rdo65.Checked = False And rdo70.Checked = False And rdo75.Checked = False _
         And rdo80.Checked = False And rdo85.Checked = False And rdo90.Checked = False And rdo95.Checked = False And rdo100.Checked = False Then
            MessageBox.Show("Level of Music must be selected", "Attention required", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Globals.ShowWizardScreens(mNewSpeakerConfig, False, True, False, Me)
        End If

    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        Globals.ShowWizardScreens(mNewSpeakerConfig, False, False, True, Me)
        ' Yes lets whoever showed this dialog tell going back apart from OK (Next) and Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


End Class
