' Form for viewing and saving the unit system, LH value and welcome-screen setting. Load copies
' the shared Units, LH and ShowWelcome values into the controls. OK writes each value to the
' registry through WriteRegistryEntry and updates the shared value only when its write succeeds.
' Switching the unit radio buttons converts the LH text between feet and meters using a factor of
' 0.305.
Option Explicit On 
Option Strict On

Imports System.Globalization

Public Class frmPreferences

    ''' <summary>
    ''' Numeric literals are built from the current culture's decimal separator so CDbl parses them
    ''' correctly, e.g. "0" + "," + "305" gives 0.305 in a comma locale.
    ''' </summary>
    Dim sDecSep As String = NumberFormatInfo.CurrentInfo.NumberDecimalSeparator

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        FormsCollection.Forms.Add(Me)
    End Sub

    Private Sub frmPreferences_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case Units
            Case "english"
                ' The button is checked before txtLH is filled, so any conversion fired by
                ' CheckedChanged acts on the old text and is then overwritten with the stored LH.
                RdoEnglish.Checked = True
                lblByUnits.Text = "Feet"
                txtLH.Text = LH
            Case "metric"
                RdoMetric.Checked = True
                lblByUnits.Text = "Meters"
                txtLH.Text = LH
            ' With no saved units, LH defaults to 1.22. If checking English then fires
            ' RdoEnglish_CheckedChanged, that value becomes 1.22 / 0.305 = 4 feet.
            Case ""
                txtLH.Text = CStr(CDbl("1" + sDecSep + "22"))
                RdoEnglish.Checked = True
        End Select
        If ShowWelcome = "1" Then
            chkWelcome.Checked = True
        Else
            chkWelcome.Checked = False
        End If
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim Msg As String
        Dim Units As String
        Dim bSaved As Boolean
        If RdoEnglish.Checked = True Then Units = "english"
        If RdoMetric.Checked = True Then Units = "metric"
        ' Each setting is saved separately, so one failed write keeps its old shared value but
        ' does not stop the later writes.
        bSaved = WriteRegistryEntry("UNITS", Units, Msg)
        If bSaved = False Then
            MsgBox("Error Occurred, save values" & Chr(13) & Msg)
        Else
            Globals.Units = Units
        End If

        bSaved = WriteRegistryEntry("LH", txtLH.Text, Msg)
        If bSaved = False Then
            MsgBox("Error Occurred, save values" & Chr(13) & Msg)
        Else
            LH = txtLH.Text
        End If
        Dim sWelcome As String
        If chkWelcome.Checked = True Then
            sWelcome = "1"
        Else
            sWelcome = "0"
        End If
        bSaved = WriteRegistryEntry("Welcome", sWelcome, Msg)
        If bSaved = False Then
            MsgBox("Error Occurred, save values" & Chr(13) & Msg)
        Else
            ShowWelcome = sWelcome
        End If
    End Sub

    Private Sub RdoEnglish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoEnglish.CheckedChanged
        If RdoEnglish.Checked Then
            lblByUnits.Text = "Feet"
            If IsNumeric(txtLH.Text) Then
                ' Meters divided by 0.305 give feet. Non-numeric text is left unchanged.
                txtLH.Text = CStr(CDbl(txtLH.Text) / CDbl("0" + sDecSep + "305"))
            End If
        End If
    End Sub

    Private Sub RdoMetric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoMetric.CheckedChanged
        If RdoMetric.Checked Then
            lblByUnits.Text = "Meters"
            If IsNumeric(txtLH.Text) Then
                txtLH.Text = CStr(CDbl(txtLH.Text) * CDbl("0" + sDecSep + "305"))
            End If
        End If
    End Sub

    Private Sub txtLH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLH.TextChanged

    End Sub
End Class
