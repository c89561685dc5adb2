''' <summary>
''' Wizard step dialog where the user picks a ceiling speaker model and tap and enters a speaker
''' count, and the form computes how many subwoofers are needed at a normal and a loud level. Load
''' and both calculation handlers each build a fresh NewSpkrConfig and consider only speakers whose
''' SubWoofCalc is True. Each speaker is keyed by the text model, space, tap, so combo items and
''' lookups agree. A caller may set UseThisSpeaker before showing the form; Load then selects that
''' speaker, fills its count and runs the calculation at once. Navigation handlers report the user's
''' choice through DialogResult, while Button1 hands the result to a print preview form and closes
''' this one.
''' </summary>
Public Class WizSubConfig1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Configuration supplied by the caller; BtnSave_Click calls SaveConfig on it, which raises a
  ''' NullReferenceException if it was never set.
  ''' </summary>
  Private mNewSpeakerConfig As NewSpkrConfig

  Private mSpkr1 As NewSpkrConfig.ClsSpeaker
  Private mSpkr2 As NewSpkrConfig.ClsSpeaker
  Private mSpkr3 As NewSpkrConfig.ClsSpeaker
  ''' <summary>
  ''' Speaker being revised, set through UseThisSpeaker and read by Load to preselect the combo and
  ''' rerun the calculation.
  ''' </summary>
  Private ReviseSpkr As NewSpkrConfig.ClsSpeaker

  Public Property NewSpeakerConfig() As RENRETOR.NewSpkrConfig
    Get
      Return mNewSpeakerConfig
    End Get
    Set(ByVal Value As RENRETOR.NewSpkrConfig)
      mNewSpeakerConfig = Value
    End Set
  End Property

  Public Property UseThisSpeaker() As NewSpkrConfig.ClsSpeaker
    Get
      Return ReviseSpkr
    End Get
    Set(ByVal Value As NewSpkrConfig.ClsSpeaker)
      ' Load reads this value to select the speaker and fill its count. Once the form has loaded
      ' its list, the speaker's item, built as model, space, tap, is selected here.
      ReviseSpkr = Value
      For Each myItem As String In cbSpeakers.Items
        ' The match uses the same model, space, tap text that Load adds, so only speakers with
        ' SubWoofCalc True can be found; a Nothing value fails here once the list has items.
        If myItem = ReviseSpkr.Model & " " & ReviseSpkr.Tap Then
          cbSpeakers.SelectedItem = myItem
        End If
      Next
    End Set
  End Property

  Private Sub WizSubConfig1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim myConfig As New NewSpkrConfig
    Dim mySpeakers As NewSpkrConfig.ClsSpeakerModel = myConfig.Speakers
    Dim mySpkr As NewSpkrConfig.ClsSpeaker

    ' The prompt sits at index 0 and keeps SelectedIndex at 0, so the later SelectedIndex >= 0
    ' checks pass on the prompt too; no speaker then matches it, ThisSpkr stays Nothing and
    ' nothing is filled.
    cbSpeakers.Items.Add("Please Select a Speaker Model and Tap setting")
    cbSpeakers.SelectedIndex = 0

    For Each mySpkr In mySpeakers
      If mySpkr.SubWoofCalc = True Then
        cbSpeakers.Items.Add(mySpkr.Model & " " & mySpkr.Tap)
      End If
    Next

    If ReviseSpkr Is Nothing = False Then
      Try
        ' FindStringExact returns -1 when the speaker is not in the filtered list, which just
        ' clears the selection.
        cbSpeakers.SelectedIndex = cbSpeakers.FindStringExact(ReviseSpkr.Model & " " & ReviseSpkr.Tap)
        txtSpkrCount.Text = ReviseSpkr.TotalSpeakers
        ' Runs the calculation directly so a revised speaker opens with its results; any exception
        ' in these steps is swallowed, leaving the form partly filled.
        Me.BtnGenerate_Click(sender, e)
      Catch ex As Exception

      End Try
    End If
  End Sub

#Region " Navigation Handling code "
  Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
    ' Setting DialogResult on a modal form closes it; the caller reads Retry as the next step and
    ' Yes as the previous one.
    Me.DialogResult = DialogResult.Retry
  End Sub

  Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Me.DialogResult = DialogResult.Yes
  End Sub
#End Region

#Region " Validation Code "
  Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    mNewSpeakerConfig.SaveConfig()
  End Sub
#End Region

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub BtnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGenerate.Click
    If cbSpeakers.SelectedIndex >= 0 Then
      ' IsNumeric converts to -1 for True and 0 for False, so the product is nonzero only for
      ' non-blank numeric text: "12" gives 2 * -1 = -2, while "abc" and "" give 0.
      If Len(Trim(txtSpkrCount.Text)) * IsNumeric(txtSpkrCount.Text) <> 0 Then
        Dim myConfig As New NewSpkrConfig
        Dim mySpeakers As NewSpkrConfig.ClsSpeakerModel = myConfig.Speakers
        Dim mySpkr As NewSpkrConfig.ClsSpeaker
        Dim ThisSpkr As NewSpkrConfig.ClsSpeaker
        ' No Exit For, so if two entries share the same model and tap text, the last one wins; the
        ' comparison ignores case.
        For Each mySpkr In mySpeakers
          If mySpkr.SubWoofCalc = True Then
            If UCase(cbSpeakers.SelectedItem) = UCase(mySpkr.Model & " " & mySpkr.Tap) Then
              ThisSpkr = mySpkr
            End If
          End If
        Next


        If Not ThisSpkr Is Nothing Then
          txtSpeaker.Text = ThisSpkr.Model & " " & ThisSpkr.Tap
          txtNumSpeakers.Text = (txtSpkrCount.Text)
          lblModel.Text = ThisSpkr.SubWoofModel
          ' The count text is converted implicitly to a number; for example, 20 speakers with
          ' multiplier 1 and ratio 8 gives 2.5.
          Dim rawSubwoofRequirement = txtNumSpeakers.Text * ThisSpkr.SubWooferRationMultiplier / ThisSpkr.SubWooferRatio
          ' Math.Round rounds halves to even by default, so 2.5 becomes 2 and 3.5 becomes 4.
          txtNumSubWoofers.Text = Math.Round(rawSubwoofRequirement)
          Dim rawSubwoofRequirement_loud = txtNumSpeakers.Text * ThisSpkr.SubWooferRationMultiplierLoud / ThisSpkr.SubWooferRatioLoud
          txtNumSubWoofersBass.Text = Math.Round(rawSubwoofRequirement_loud)
          ' A need below 0.5 rounds to 0 and is raised to one subwoofer; for example, 3 speakers
          ' at ratio 8 gives 0.375, which becomes 0 and then 1.
          If txtNumSubWoofers.Text = 0 Then txtNumSubWoofers.Text = 1
          If txtNumSubWoofersBass.Text = 0 Then txtNumSubWoofersBass.Text = 1
        End If

      Else
        MessageBox.Show("Number of speakers must be enetered and must be numeric", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End If
    End If
  End Sub

  Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    Dim myInfo As String = ""
    ' Paragraphs are joined with pairs of CRLF so the message box shows blank lines between them.
    myInfo = myInfo + "Subwoofer(Information)" & vbCrLf & vbCrLf
    myInfo = myInfo + "This subwoofer utility computes the number of subwoofers required to attain a comparable subwoofer sound level within the space in a distributed in-ceiling subwoofer layout." & vbCrLf & vbCrLf
    myInfo = myInfo + "1)" & vbTab & "COVERAGE – The number of subwoofers selected by CSC does NOT indicate how even the coverage will be, which is also an important consideration.   Additional subwoofers may be necessary to achieve acceptable coverage.  Ceiling-mounted subwoofers typically directly cover an area of 120 x 120 degrees.   At ratios that utilize fewer subwoofers, coverage becomes an increasingly important factor to consider.  In addition, while placement near walls and corners increases sensitivity, it can result in sound that is too loud close to the subwoofers and too soft away from subwoofers.  As rooms get larger, it is increasingly important to cover the center of the room directly." & vbCrLf & vbCrLf
    myInfo = myInfo + "2)" & vbTab & "CROSSOVER MODE and EQ -- This chart assumes the use of a traditional active crossover that low-passes the subwoofers and high-passes the main speakers.   If main speakers are being operated full-range (not high-passed), then a subwoofer/mains bump will occur in the frequency response, resulting in an overly dominant mid-bass (ie, ""muddy"" bass).  A PARAMETRIC EQ (set with measurement software) should be utilized in the signal chain before the crossover to remove this bump.  Graphic EQs typically do not have the capability of being set to the exact center frequency, nor can their bandwidth be adjusted to cover just the bandwidth that needs to be reduced without overly affecting the rest of the sound." & vbCrLf & vbCrLf
    myInfo = myInfo + "3)" & vbTab & "POWERING THE SUBWOOFERS -- Ratios for Control 312CS are based on it being operated low impedance (8 ohms). Ratios for Control 19CS are based on it being operated either low impedance (19CS) or at the top 60 Watt tap (19CST). Ratios for Control 40CS/T are based on it being operated either low impedance or at the top 60 Watt tap.    It is further assumed that the subwoofers are driven with adequate power amplification to attain maximum SPL capability (for low impedance, the power amp should be rated double the speaker continuous average pink noise power rating; for 70V/100V the power amp should be rated 20% higher than the sum of the taps). With less amplification per subwoofer, the number of subwoofers may need to be adjusted to a greater quantity (at an approximate ratio of doubling the quantity of subwoofers for each halving of the amplifier power)." & vbCrLf & vbCrLf
    myInfo = myInfo + "4)" & vbTab & "USING DIFFERENT DRADETIA PRO SUBWOOFER MODELS -- DRADETIA Professional provides a wide variety of subwoofer choices.  For systems where the chart indicates a large number of subwoofers, an alternative DRADETIA subwoofer may be warranted.  Choices include Control SB210, AL6115, ASB6118 or ASB6128.  Be especially mindful of coverage when using fewer subwoofers (see ""Coverage"", above)."

    MsgBox(myInfo, MsgBoxStyle.OkOnly, "Subwoofer Information")
  End Sub

  ''' <summary>
  ''' Repeats the lookup and calculation of BtnGenerate_Click without raising zero counts to one,
  ''' then passes the speaker and the raw count text to the preview form.
  ''' </summary>
  Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    If cbSpeakers.SelectedIndex >= 0 Then
      If Len(Trim(txtSpkrCount.Text)) * IsNumeric(txtSpkrCount.Text) <> 0 Then
        Dim myConfig As New NewSpkrConfig
        Dim mySpeakers As NewSpkrConfig.ClsSpeakerModel = myConfig.Speakers
        Dim mySpkr As NewSpkrConfig.ClsSpeaker
        Dim ThisSpkr As NewSpkrConfig.ClsSpeaker
        For Each mySpkr In mySpeakers
          If mySpkr.SubWoofCalc = True Then
            If UCase(cbSpeakers.SelectedItem) = UCase(mySpkr.Model & " " & mySpkr.Tap) Then
              ThisSpkr = mySpkr
            End If
          End If
        Next

        If Not ThisSpkr Is Nothing Then
          txtSpeaker.Text = ThisSpkr.Model & " " & ThisSpkr.Tap
          txtNumSpeakers.Text = (txtSpkrCount.Text)
          lblModel.Text = ThisSpkr.SubWoofModel
          Dim rawSubwoofRequirement = txtNumSpeakers.Text * ThisSpkr.SubWooferRationMultiplier / ThisSpkr.SubWooferRatio
          txtNumSubWoofers.Text = Math.Round(rawSubwoofRequirement)
          Dim rawSubwoofRequirement_loud = txtNumSpeakers.Text * ThisSpkr.SubWooferRationMultiplierLoud / ThisSpkr.SubWooferRatioLoud
          txtNumSubWoofersBass.Text = Math.Round(rawSubwoofRequirement_loud)

          Dim myReportForm As New FrmPrintPreviewSub
          Try
            ' The preview form gets its own speaker and count and builds the report itself, so it
            ' does not read the text boxes of this form.
            myReportForm.UseThisSpeaker = ThisSpkr
            myReportForm.SpeakerCount = txtSpkrCount.Text
            myReportForm.BuildReport()
            ' The report becomes an MDI child before it is shown, since Mono runs Load again when
            ' a shown form is moved into the MDI parent. A failure in these steps is shown, and
            ' this dialog stays open.
            myReportForm.MdiParent = MainForm
            myReportForm.Show()
            ' Closing only after Show succeeds means the user keeps this dialog and its inputs
            ' whenever the report cannot be produced.
            Me.Close()
          Catch ex As Exception
            MessageBox.Show("Error generating report: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
          Finally
          End Try
        End If

      Else
        MessageBox.Show("Number of speakers must be enetered and must be numeric", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End If
    End If
  End Sub
End Class
