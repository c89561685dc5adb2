' Shows a summary page for a speaker configuration and lists up to three recommended speaker
' options for it. The caller must set NewSpeakerConfig before the form loads, because the Load
' handler reads it straight away. On load, the config's type, sound text and room size fill the
' labels, and the louder of its two level values is passed to GetResults. The first three results
' are displayed and kept in fields. The navigation buttons only set DialogResult for the caller to
' act on, and the print button copies the kept options into the config's SelectedSpeakers before
' opening a print preview.
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data.SqlClient

Public Class WizConfig6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared with every handler below; if it is still Nothing when the form loads, Load throws a
    ''' NullReferenceException.
    ''' </summary>
    Private mNewSpeakerConfig As NewSpkrConfig
    ''' <summary>
    ''' The first three speakers returned by the last GetResults call, in order; a field stays
    ''' Nothing when fewer results came back.
    ''' </summary>
    Private mSpkr1 As NewSpkrConfig.ClsSpeaker
    Private mSpkr2 As NewSpkrConfig.ClsSpeaker
    Private mSpkr3 As NewSpkrConfig.ClsSpeaker

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Public Property NewSpeakerConfig() As NewSpkrConfig
        Get
            Return mNewSpeakerConfig
        End Get
        Set(ByVal Value As NewSpkrConfig)
            mNewSpeakerConfig = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills every label from mNewSpeakerConfig, so the property must already be assigned.
    ''' </summary>
    Private Sub WizConfig6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Config2 picks the layout: 0 shows music text, 1 paging text, 2 both; any other value
        ' leaves these two labels with their designer text.
        Select Case mNewSpeakerConfig.Config2
            Case 0
                lblConfigType.Text = "Music Only"
                lblDesiredSound.Text = mNewSpeakerConfig.Config3text
                If mNewSpeakerConfig.Config2_Low_add Then
                    ' Each appended line is joined with Lf followed by Cr.
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Add Low Impedance Speakers Enabled"
                End If
                If mNewSpeakerConfig.Config2_Low_only Then
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Only Low Impedance Speakers Enabled"
                End If

            Case 1
                lblConfigType.Text = "Paging Only"
                lblDesiredSound.Text = mNewSpeakerConfig.Config4text
                If mNewSpeakerConfig.Config2_Low_add Then
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Add Low Impedance Speakers Enabled"
                End If
                If mNewSpeakerConfig.Config2_Low_only Then
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Only Low Impedance Speakers Enabled"
                End If
            Case 2
                lblConfigType.Text = "Music and Paging"
                ' For music and paging, the low-impedance flags are appended under each section,
                ' so an enabled flag appears twice.
                lblDesiredSound.Text = "---Music--" & ControlChars.Lf & ControlChars.Cr & mNewSpeakerConfig.Config3text
                If mNewSpeakerConfig.Config2_Low_add Then
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Add Low Impedance Speakers Enabled"
                End If
                If mNewSpeakerConfig.Config2_Low_only Then
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Only Low Impedance Speakers Enabled"
                End If
                lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & ControlChars.Lf & ControlChars.Cr & _
                                    "---Paging--" & ControlChars.Lf & ControlChars.Cr & mNewSpeakerConfig.Config4text
                If mNewSpeakerConfig.Config2_Low_add Then
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Add Low Impedance Speakers Enabled"
                End If
                If mNewSpeakerConfig.Config2_Low_only Then
                    lblDesiredSound.Text = lblDesiredSound.Text & ControlChars.Lf & ControlChars.Cr & "Only Low Impedance Speakers Enabled"
                End If
        End Select


        Dim hunit As String
        ' Only the exact string "english" selects feet; any other value of Units takes the meter
        ' branch.
        If Units = "english" Then
            hunit = "feet"
            ' Appends the unit to whatever text the label already holds.
            lblRoomLabel.Text &= " (" & hunit & ")"
            ' Config5Len is shown as the area and Config5Ceiling as the height; Config5Width does
            ' not appear here but is passed to GetResults below.
            lblRoomDim.Text = "Sq Ft " & mNewSpeakerConfig.Config5Len & " X Height " & mNewSpeakerConfig.Config5Ceiling & " " & hunit
        Else
            hunit = "meters"
            lblRoomLabel.Text &= " (" & hunit & ")"
            lblRoomDim.Text = "Sq Mtr" & mNewSpeakerConfig.Config5Len & " X Height " & mNewSpeakerConfig.Config5Ceiling & " " & hunit

        End If

        ' Despite the shared Dim, all three are Integer. Config3 and Config4 are the music and
        ' paging levels; a non-numeric value counts as 0, and a fractional one is rounded when
        ' assigned to Integer.
        Dim Spl3, Spl4, Spl As Integer
        Spl3 = 0
        Spl4 = 0
        Spl = 0
        If IsNumeric(mNewSpeakerConfig.Config3) Then
            Spl3 = mNewSpeakerConfig.Config3
        End If
        If IsNumeric(mNewSpeakerConfig.Config4) Then
            Spl4 = mNewSpeakerConfig.Config4
        End If

        ' These three tests together keep the larger level, for example Config3 "85" and Config4
        ' "90" give Spl 90, while two non-numeric values give 0.
        If Spl3 > Spl4 Then
            Spl = Spl3
        End If

        If Spl3 < Spl4 Then
            Spl = Spl4
        End If

        If Spl3 = Spl4 Then
            Spl = Spl3
        End If

        lbldblevel.Text = Spl & "dB"


        ' The results depend on the chosen level and the room width and length; each item is
        ' enumerated as a ClsSpeaker.
        Dim speakerMods As NewSpkrConfig.ClsSpeakerModel = mNewSpeakerConfig.GetResults(Spl, mNewSpeakerConfig.Config5Width, mNewSpeakerConfig.Config5Len)
        Dim Count As Integer = 0
        ' Cleared first so options from an earlier load cannot be carried into the print
        ' selection.
        mSpkr1 = Nothing
        mSpkr2 = Nothing

        mSpkr3 = Nothing
        ' Every result is counted, but only the first three are displayed and stored.
        For Each spkr As NewSpkrConfig.ClsSpeaker In speakerMods
            Count = Count + 1
            If Count <= 3 Then
                Dim Model As String = spkr.Model & ControlChars.Lf & ControlChars.Cr
                Dim Conf_info As String
                ' For low-impedance speakers the Tap value is labelled as an impedance, otherwise
                ' as a tap setting.
                If spkr.LowImp = True Then Conf_info = "Impedance: " & spkr.Tap & ControlChars.Lf & ControlChars.Cr Else Conf_info = "Tap Setting: " & spkr.Tap & ControlChars.Lf & ControlChars.Cr

                Conf_info = Conf_info & "Qty Required: " & spkr.TotalSpeakers & ControlChars.Lf & ControlChars.Cr
                Dim spkdist As String

                ' Spacing is the square root of the area per speaker. With SqFt 100, that gives 10
                ' in feet, or 10 × 0.305 = 3.05 when metric. The result is rounded to two places,
                ' then converted to text by assignment.
                If Units = "metric" Then
                    spkdist = Math.Round((System.Math.Sqrt(spkr.SqFt) * 0.305), 2)
                Else
                    spkdist = Math.Round((System.Math.Sqrt(spkr.SqFt)), 2)
                End If

                ' UnitName supplies the unit text shown beside the distance.
                Conf_info = Conf_info & "Distance Between Speakers: " & spkdist & " (" & UnitName & ")" & ControlChars.Lf & ControlChars.Cr
                Conf_info = Conf_info & "Continuous SPL Capability (dB): " & spkr.dB & ControlChars.Lf & ControlChars.Cr
                Select Case Count
                    Case 1
                        lblSpeakerModel1.Text = "Speaker Option #1: " & Model
                        lblSpeaker1.Text = Conf_info
                        mSpkr1 = spkr
                    Case 2
                        lblSpeakerModel2.Text = "Speaker Option #2: " & Model
                        lblSpeaker2.Text = Conf_info
                        mSpkr2 = spkr
                    Case 3
                        LblSpeakerModel3.Text = "Speaker Option #3: " & Model
                        lblSpeaker3.Text = Conf_info
                        mSpkr3 = spkr
                End Select
            End If
        Next
        ' Adds the project name to the existing window title.
        Me.Text = Me.Text & " Project: " & mNewSpeakerConfig.ConfigName

    End Sub

    ''' <summary>
    ''' The caller reads Retry as the request to move forward; if the form was shown with
    ''' ShowDialog, setting DialogResult also closes it.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        Me.DialogResult = DialogResult.Retry

    End Sub

    ''' <summary>
    ''' Marks the result as Yes and passes the config and this form to ShowWizardScreens with the
    ''' given flags.
    ''' </summary>
    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        Me.DialogResult = DialogResult.Yes
        ShowWizardScreens(mNewSpeakerConfig, False, False, True, Me)
    End Sub

    ''' <summary>
    ''' Close is called explicitly so the form also closes when it was not shown modally.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves through the config object; no field of this form changes.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        mNewSpeakerConfig.SaveConfig()
    End Sub

    ''' <summary>
    ''' Rebuilds the config's selection from the stored options in option order, skipping any that
    ''' are Nothing, so the preview lists only what this page displayed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        mNewSpeakerConfig.ClearSelectedSpeakers()
        If Not mSpkr1 Is Nothing Then
            ' When metric, CeilingHeight is divided by 0.305, for example 3.05 becomes 10; the
            ' last argument is always 0 here.
            mNewSpeakerConfig.SelectedSpeakers.AddSpeaker(mSpkr1.Model, mSpkr1.SubWoofModel, _
            mSpkr1.SubWoofCalc, _
            mSpkr1.LowImp, _
             mSpkr1.CeilingHeight / If(Units = "metric", 0.305, 1), _
             mSpkr1.Tap, mSpkr1.dB, mSpkr1.SqFt, mSpkr1.TotalSpeakers, mSpkr1.SubWooferRatio, mSpkr1.SubWooferRationMultiplier, mSpkr1.SubWooferRatioLoud, mSpkr1.SubWooferRationMultiplierLoud, 0)
        End If
        If Not mSpkr2 Is Nothing Then
            mNewSpeakerConfig.SelectedSpeakers.AddSpeaker(mSpkr2.Model, mSpkr2.SubWoofModel, _
           mSpkr2.SubWoofCalc, _
           mSpkr2.LowImp, _
            mSpkr2.CeilingHeight / If(Units = "metric", 0.305, 1), _
            mSpkr2.Tap, mSpkr2.dB, mSpkr2.SqFt, mSpkr2.TotalSpeakers, mSpkr2.SubWooferRatio, mSpkr2.SubWooferRationMultiplier, mSpkr2.SubWooferRatioLoud, mSpkr2.SubWooferRationMultiplierLoud, 0)
        End If
        If Not mSpkr3 Is Nothing Then
            mNewSpeakerConfig.SelectedSpeakers.AddSpeaker(mSpkr3.Model, mSpkr3.SubWoofModel, _
            mSpkr3.SubWoofCalc, _
            mSpkr3.LowImp, _
             mSpkr3.CeilingHeight / If(Units = "metric", 0.305, 1), _
             mSpkr3.Tap, mSpkr3.dB, mSpkr3.SqFt, mSpkr3.TotalSpeakers, mSpkr3.SubWooferRatio, mSpkr3.SubWooferRationMultiplier, mSpkr3.SubWooferRatioLoud, mSpkr3.SubWooferRationMultiplierLoud, 0)
        End If

        ' The preview gets the config with its fresh selection and both subwoofer check box
        ' states, then opens without blocking as a child of MainForm.
        Dim objForm As New FrmPrintPreview

        ' The Finally block is empty, so any exception from these steps still reaches the caller.
        Try
            objForm.SpkrConfigObj = mNewSpeakerConfig
            objForm.CalcSubWoofers = ChkCalcSubWoof.Checked
            objForm.CalcSubWoofersSuper = ChkCalcSubWoofSuper.Checked
            objForm.MdiParent = MainForm
            objForm.Show()
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Builds the subwoofer notes as one string and shows it in a message box with only an OK
    ''' button.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim myInfo As String = ""
        myInfo &= "Subwoofer(Information)" & vbCrLf & vbCrLf

        myInfo &= "This subwoofer utility computes the number of subwoofers required to attain a comparable subwoofer sound level within the space in a distributed in-ceiling subwoofer layout." & vbCrLf & vbCrLf
        myInfo &= "1)" & vbTab & "COVERAGE – The number of subwoofers selected by CSC does NOT indicate how even the coverage will be, which is also an important consideration.   Additional subwoofers may be necessary to achieve acceptable coverage.  Ceiling-mounted subwoofers typically directly cover an area of 120 x 120 degrees.   At ratios that utilize fewer subwoofers, coverage becomes an increasingly important factor to consider.  In addition, while placement near walls and corners increases sensitivity, it can result in sound that is too loud close to the subwoofers and too soft away from subwoofers.  As rooms get larger, it is increasingly important to cover the center of the room directly." & vbCrLf & vbCrLf
        myInfo &= "2)" & vbTab & "CROSSOVER MODE and EQ -- This chart assumes the use of a traditional active crossover that low-passes the subwoofers and high-passes the main speakers.   If main speakers are being operated full-range (not high-passed), then a subwoofer/mains bump will occur in the frequency response, resulting in an overly dominant mid-bass (ie, ""muddy"" bass).  A PARAMETRIC EQ (set with measurement software) should be utilized in the signal chain before the crossover to remove this bump.  Graphic EQs typically do not have the capability of being set to the exact center frequency, nor can their bandwidth be adjusted to cover just the bandwidth that needs to be reduced without overly affecting the rest of the sound." & vbCrLf & vbCrLf
        myInfo &= "3)" & vbTab & "POWERING THE SUBWOOFERS -- Ratios for Control 312CS are based on it being operated low-impedance (8 ohms).  Ratios for Control 19CS are based on it being operated either low-impedance (19CS) or at the top 60 Watt tap (19CST).  It is further assumed that the subwoofers are driver with adequate power amplification to attain maximum SPL capability.  For low-impedance, the power amp should be rated double the continuous average pink noise power rating of the speaker(s); for 70V/100V systems the power amp should be rated 20% higher than the sum of the taps.  With less amplification per subwoofer, the number of subwoofers may need to be adjusted to a greater quantity (at an approximate ratio of doubling the quantity of subwoofers for each halving of the amplifier power).  "
        myInfo &= "4)" & vbTab & "USING DIFFERENT DRADETIA PRO SUBWOOFER MODELS -- DRADETIA Professional provides a wide variety of subwoofer choices.  For systems where the chart indicates a large number of subwoofers, an alternative DRADETIA subwoofer may be warranted.  Choices include Control SB210, AL6115, ASB6118 or ASB6128.  Be especially mindful of coverage when using fewer subwoofers (see ""Coverage"", above)."
        MsgBox(myInfo, MsgBoxStyle.OkOnly, "Subwoofer Information")

    End Sub
End Class
