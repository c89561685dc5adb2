Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Public Class FrmPrintPreviewSub
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private m_PrintBitmap As System.Drawing.Bitmap

    Public WriteOnly Property UseThisSpeaker() As Object
        Set(ByVal Value As Object)
            ' Value is converted to NewSpkrConfig.ClsSpeaker on assignment; another type throws
            ' InvalidCastException here.
            mUseThisSpeaker = Value
        End Set
    End Property

    Public WriteOnly Property SpeakerCount() As Object
        Set(ByVal Value As Object)
            ' Value is converted to Integer on assignment; text that is not numeric throws here.
            mSpeakerCount = Value
        End Set
    End Property

    Private WithEvents m_PrintDocument As System.Drawing.Printing.PrintDocument

    Public Sub BuildReport()
        ' Initialize the printing document
        m_PrintDocument = New System.Drawing.Printing.PrintDocument
        ' Tell the PrintPreviewDialog what document
        ' it is responsible for displaying
        PrintDialog1.Document = m_PrintDocument
        ' Update the PrintPreviewControl
        PrintPreviewControl1.Document = m_PrintDocument
    End Sub

#End Region

#Region " Declarations "

    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
                        ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, _
                        ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
                        ByVal dwRop As Integer) As Boolean
    Public WriteOnly Property PrintBitmap() As System.Drawing.Bitmap
        Set(ByVal Value As System.Drawing.Bitmap)
            m_PrintBitmap = Value
            ' Assigning a new PrintDocument to the WithEvents field moves the PrintPage handler to
            ' it; the dialog and the preview both point at this same instance.
            m_PrintDocument = New System.Drawing.Printing.PrintDocument
            PrintDialog1.Document = m_PrintDocument
            PrintPreviewControl1.Document = m_PrintDocument
        End Set
    End Property

    Private Const SRCCOPY = &HCC0020
    Private mConfigObj As NewSpkrConfig
    Private mCalcSubWoofers As Boolean = False
    Private mCalcSubWoofersSuper As Boolean = False
    Private mUseThisSpeaker As NewSpkrConfig.ClsSpeaker
    Private mSpeakerCount As Integer = 0

#End Region

    ''' <summary>
    ''' Draws the whole report on one page. Labels sit at x = TextLeft and values at x = ValueLeft,
    ''' and NextTop moves down one row after each line. Runs each time the preview renders and again
    ''' when printing.
    ''' </summary>
    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        Dim printFont As Font = New Font("Arial", 12)
        Dim headerFont As Font = New Font("Arial", 12, FontStyle.Bold)
        ' Used for letter heads
        Dim subHeaderFont As Font = New Font("Arial", 9, FontStyle.Italic)
        Dim smallSubHeaderFont As Font = New Font("Arial", 7, FontStyle.Italic)

        Dim LeftFormat As New StringFormat
        Dim CenterFormat As New StringFormat

        Dim VerticalFormat As New StringFormat
        Dim NextTop As Integer
        Dim LineHeightAdd As Integer
        Dim LineGap As Integer
        Dim textSize As SizeF
        Dim ValueLeft As Integer
        Dim TextLeft As Integer

        ' Set variables
        TextLeft = 90 '90 Approximate text print top left
        ValueLeft = 400 '400 Approximate text print top right, individual entries
        NextTop = 50
        LineGap = 3
        'with out text entries
        LineHeightAdd = 13
        ' Graphics line height push for text entry.
        '_______________________________________________________________

        ' Text formatting
        LeftFormat.LineAlignment = StringAlignment.Near
        LeftFormat.Alignment = StringAlignment.Near
        CenterFormat.LineAlignment = StringAlignment.Center
        CenterFormat.Alignment = StringAlignment.Center
        VerticalFormat.FormatFlags = StringFormatFlags.DirectionVertical
        ' Site Date
        e.Graphics.DrawImage(PictureBox1.Image, 30, 15, 50, 51)
        ' Report data

        ' DRADETIA Product title
        e.Graphics.DrawString("DRADETIA Professional Ceiling Speaker Configurator", _
                headerFont, New SolidBrush(Color.Black), 250, 10, LeftFormat)
        ' Report title
        textSize = e.Graphics.MeasureString("Subwoofer Calculator Results", headerFont)
        e.Graphics.DrawString("Subwoofer Calculator Results", _
                headerFont, New SolidBrush(Color.Black), TextLeft, NextTop, LeftFormat)
        ' NextTop is an Integer, so the measured height is rounded when added. Example: a height
        ' of 18.6 plus LineGap 3 moves the next row down 22.
        NextTop = NextTop + textSize.Height + LineGap
        ' Print date line
        textSize = e.Graphics.MeasureString("Print Date: ", headerFont)
        e.Graphics.DrawString("Print Date: ", _
                headerFont, New SolidBrush(Color.Black), TextLeft, NextTop, LeftFormat)
        e.Graphics.DrawString(FormatDateTime(Now, DateFormat.LongDate), printFont, New SolidBrush(Color.Black), ValueLeft, NextTop, LeftFormat)
        NextTop = NextTop + textSize.Height + LineGap

        ' Print speaker line
        textSize = e.Graphics.MeasureString("Speaker Model: ", headerFont)
        e.Graphics.DrawString("Speaker Model: ", _
                headerFont, New SolidBrush(Color.Black), TextLeft, NextTop, LeftFormat)
        ' mUseThisSpeaker must be set through UseThisSpeaker before the preview renders; this is
        ' the first line that reads it.
        e.Graphics.DrawString(mUseThisSpeaker.Model + " " + mUseThisSpeaker.Tap, printFont, New SolidBrush(Color.Black), ValueLeft, NextTop, LeftFormat)
        NextTop = NextTop + textSize.Height + LineGap

        Dim rawSubwoofRequirement As Object
        Dim rawSubwoofRequirement_loud As Object
        Dim NumSubWoofers As Integer
        Dim NumSubWoofersBass As Integer

        ' Print speaker count

        rawSubwoofRequirement = (mSpeakerCount * mUseThisSpeaker.SubWooferRationMultiplier) / mUseThisSpeaker.SubWooferRatio
        ' Subwoofers needed = speakers × multiplier / ratio, rounded with Math.Round, which rounds
        ' halves to the even number. Example: 10 speakers, multiplier 1, ratio 4 gives 2.5, which
        ' rounds to 2, not 3.
        NumSubWoofers = System.Math.Round(rawSubwoofRequirement)
        ' At least one subwoofer is always reported, even for zero speakers or a result below 0.5.
        If (NumSubWoofers < 1) Then NumSubWoofers = 1
        rawSubwoofRequirement_loud = (mSpeakerCount * mUseThisSpeaker.SubWooferRationMultiplierLoud) / mUseThisSpeaker.SubWooferRatioLoud
        ' Same formula with the Loud multiplier and ratio; this count goes on the Superior
        ' Extended Bass line, while NumSubWoofers goes on the Extended Bass line.
        NumSubWoofersBass = System.Math.Round(rawSubwoofRequirement_loud)
        If (NumSubWoofersBass < 1) Then NumSubWoofersBass = 1

        textSize = e.Graphics.MeasureString("Speaker Count: ", headerFont)
        e.Graphics.DrawString("Speaker Count: ", _
                headerFont, New SolidBrush(Color.Black), TextLeft, NextTop, LeftFormat)
        e.Graphics.DrawString(mSpeakerCount, printFont, New SolidBrush(Color.Black), ValueLeft, NextTop, LeftFormat)
        NextTop = NextTop + textSize.Height + LineGap

        ' Print subwoofer model
        textSize = e.Graphics.MeasureString("Subwoofer Model: ", headerFont)
        e.Graphics.DrawString("Subwoofer Model: ", _
                headerFont, New SolidBrush(Color.Black), TextLeft, NextTop, LeftFormat)
        e.Graphics.DrawString(mUseThisSpeaker.SubWoofModel, printFont, New SolidBrush(Color.Black), ValueLeft, NextTop, LeftFormat)
        ' LineHeightAdd replaces LineGap from here on, so the two subwoofer count lines get 13 of
        ' spacing instead of 3.
        NextTop = NextTop + textSize.Height + LineHeightAdd

        ' Print Superior Extended Bass Subwoofers line
        textSize = e.Graphics.MeasureString("Superior Extended Bass Subwoofers: ", headerFont)
        e.Graphics.DrawString("Superior Extended Bass Subwoofers: ", _
                headerFont, New SolidBrush(Color.Black), TextLeft, NextTop, LeftFormat)
        e.Graphics.DrawString(NumSubWoofersBass, printFont, New SolidBrush(Color.Black), ValueLeft, NextTop, LeftFormat)
        NextTop = NextTop + textSize.Height + LineHeightAdd

        ' Print NON BASS EXTENDED Subwoofers line
        textSize = e.Graphics.MeasureString("Extended Bass Subwoofers: ", headerFont)
        e.Graphics.DrawString("Extended Bass Subwoofers: ", _
                headerFont, New SolidBrush(Color.Black), TextLeft, NextTop, LeftFormat)
        e.Graphics.DrawString(NumSubWoofers, printFont, New SolidBrush(Color.Black), ValueLeft, NextTop, LeftFormat)
        NextTop = NextTop + textSize.Height + LineHeightAdd

    End Sub
    ''' <summary>
    ''' Setting txtZoom.Text fires txtZoom_TextChanged, which sets Zoom to 1.0 and TrackBar1 to 100,
    ''' so the form opens at 100% rather than the 75% set just before. The preview shows
    ''' m_PrintDocument, so BuildReport or PrintBitmap must run before the form loads or no report
    ''' is previewed.
    ''' </summary>
    Private Sub FrmPrintPreviewSub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initialize the printing document
        PrintPreviewControl1.Document = New PrintDocument
        ' Tell the PrintPreviewDialog what document
        ' it is responsible for displaying
        PrintPreviewControl1.Document = m_PrintDocument
        ' Tell the PrintPreviewDialog what zoom it is displaying
        PrintPreviewControl1.Zoom = 75 / 100
        ' Update the text box displaying the zoom level
        txtZoom.Text = 100
    End Sub

    ''' <summary>
    ''' Zoom
    ''' </summary>
    Private Sub MnuZm200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuZm200.Click
        ' Writing txtZoom.Text also moves TrackBar1 and reapplies the same zoom through
        ' txtZoom_TextChanged; the other zoom menu items rely on this too.
        PrintPreviewControl1.Zoom = 200 / 100
        txtZoom.Text = 200
    End Sub
    Private Sub MnuZm100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuZm100.Click
        PrintPreviewControl1.Zoom = 100 / 100
        txtZoom.Text = 100
    End Sub
    Private Sub mnuZm75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZm75.Click
        PrintPreviewControl1.Zoom = 75 / 100
        txtZoom.Text = 75
    End Sub

    Private Sub FrmPrintPreviewSub_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the preview 50 narrower and 100 shorter than the form's outer size.
        PrintPreviewControl1.Width = Me.Width - 50
        PrintPreviewControl1.Height = Me.Height - 100
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowWizardScreens(Me.mConfigObj, True, False, False, Nothing)
    End Sub

    Private Sub MnuFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFilePrint.Click
        Try
            Dim mPrintDialog As New PrintDialog
            mPrintDialog.PrinterSettings = PrintSettings
            mPrintDialog.Document = PrintPreviewControl1.Document

            Dim Dlgresult As DialogResult
            Dlgresult = mPrintDialog.ShowDialog()

            If Dlgresult = Windows.Forms.DialogResult.OK Then
                ' Printing raises PrintPage again, so the printed date and counts reflect the
                ' values at print time.
                ' Mono's preview leaves its own controller on the document; a standard controller sends
                ' the page to the printer.
                mPrintDialog.Document.PrintController = New Printing.StandardPrintController
                mPrintDialog.Document.Print()
            End If
        Catch ex As Exception
            ' Any exception from showing the dialog or printing ends here with this message.
            MsgBox("Error printing document, please verify that at least one printer is installed")
        Finally
        End Try

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
        End If
    End Sub

    Private Sub MenuItem5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.mConfigObj.SaveConfig()
    End Sub

    Private Sub MnuCustZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myForm As New FrmCustomZoom
        Try
            Dim Result As DialogResult
            Result = myForm.ShowDialog(Me)

            If Result = DialogResult.OK Then
                ' GetZoom is read here, before Finally disposes myForm.
                PrintPreviewControl1.Zoom = myForm.GetZoom / 100
            End If
        Finally
            myForm.Close()
            myForm.Dispose()
            myForm = Nothing
        End Try

    End Sub


    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        ' Only writes the text; txtZoom_TextChanged applies the zoom.
        txtZoom.Text = TrackBar1.Value

    End Sub

    Private Sub txtZoom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZoom.TextChanged
        ' Each keystroke is applied at once: typing 150 passes through 1 and 15 before reaching a
        ' zoom of 1.5. An empty or blank box is ignored and the current zoom stays.
        If Len(Trim(txtZoom.Text)) > 0 Then
            If IsNumeric(txtZoom.Text) = False Then
                MessageBox.Show("Zoom value must be numeric, please try again", "Zoom Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' The 1 to 300 range matches TrackBar1 Minimum and Maximum, so the TrackBar1.Value
                ' assignment below stays in range.
                If CInt(txtZoom.Text) < 1 Or CInt(txtZoom.Text) > 300 Then
                    MessageBox.Show("Zoom value must be between 1% and 300%, please try again", "Zoom Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Else
                    TrackBar1.Value = txtZoom.Text
                    PrintPreviewControl1.Zoom = txtZoom.Text / 100
                End If
            End If
        End If


    End Sub

    Private Sub mnuZm50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZm50.Click
        PrintPreviewControl1.Zoom = 50 / 100
        txtZoom.Text = 50
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Revise Design Click

        Dim frmWiz1 As New WizSubConfig1
        ' Set appropriate values here for wiz1.
        mUseThisSpeaker.TotalSpeakers = mSpeakerCount
        ' TotalSpeakers is set on this same speaker object just above, so the wizard starts with
        ' this form's count.
        frmWiz1.UseThisSpeaker = mUseThisSpeaker
        frmWiz1.ShowDialog()
        frmWiz1.Dispose()
        Exit Sub

    End Sub

End Class
