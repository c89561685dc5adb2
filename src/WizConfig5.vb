''' <summary>
''' Step 4 of the wizard: the room, given as its floor area and its ceiling height in the units of
''' Globals.UnitName.
''' </summary>
Public Class WizConfig5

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
    ''' The floor area. GetResults multiplies it by RoomWidth, so it stands for the whole room.
    ''' </summary>
    Public Property RoomLength() As Double
        Get
            Return BoxValue(txtArea)
        End Get
        Set(ByVal Value As Double)
            SetBox(txtArea, Value)
        End Set
    End Property

    ''' <summary>
    ''' The form asks for the floor area alone, so the width is always 1.
    ''' </summary>
    Public Property RoomWidth() As Double
        Get
            Return 1
        End Get
        Set(ByVal Value As Double)
        End Set
    End Property

    Public Property RoomHeight() As Double
        Get
            Return BoxValue(txtHeight)
        End Get
        Set(ByVal Value As Double)
            SetBox(txtHeight, Value)
        End Set
    End Property

    ''' <summary>
    ''' A box that does not hold a number reads as 0, so Previous can carry it back unchecked.
    ''' </summary>
    Private Function BoxValue(ByVal Box As TextBox) As Double
        If IsNumeric(Box.Text) Then
            Return CDbl(Box.Text)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' A room not yet given (0) leaves the box empty.
    ''' </summary>
    Private Sub SetBox(ByVal Box As TextBox, ByVal Value As Double)
        If Value > 0 Then
            Box.Text = CStr(Value)
        Else
            Box.Text = ""
        End If
    End Sub

    Private Sub WizConfig5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblArea.Text = "Room floor area (square " & UnitName & "):"
        lblHeight.Text = "Ceiling height (" & UnitName & "):"
        Text = Text & " Project: " & mNewSpeakerConfig.ConfigName
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        If RoomLength <= 0 Then
            MessageBox.Show("The room floor area must be a number above 0", "Attention required", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf RoomHeight <= 0 Then
            MessageBox.Show("The ceiling height must be a number above 0", "Attention required", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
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
