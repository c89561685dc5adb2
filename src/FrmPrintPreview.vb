''' <summary>
''' Builds a one-page printable summary of a speaker configuration and shows it in a zoomable print
''' preview, with menu commands to print, save or revise it. Callers pass the configuration and
''' subwoofer flags through the write-only properties, and each configuration or bitmap assignment
''' swaps in a fresh PrintDocument. The designer dialog and the preview control share that document,
''' so both go through m_PrintDocument_PrintPage. That handler draws the page row by row down a
''' running Y coordinate. The zoom menu items, track bar and text box all end up in
''' txtZoom_TextChanged, which validates the percentage and applies it to the preview.
''' </summary>
Public Class FrmPrintPreview
#Region "Variables"
    Private Const SRCCOPY As Int32 = 13369376
    Private m_PrintBitmap As System.Drawing.Bitmap

    Private WithEvents m_PrintDocument As Printing.PrintDocument
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Configuration read by PrintPage for every row of the page; set only through SpkrConfigObj.
    ''' </summary>
    Dim mConfigObj As NewSpkrConfig
    ''' <summary>
    ''' Flags that add the extended and superior subwoofer count rows under each speaker in
    ''' PrintPage.
    ''' </summary>
    Dim mCalcSubWoofers As Boolean = False
    Dim mCalcSubWoofersSuper As Boolean = False
#End Region
#Region "Properties"
    ''' <summary>
    ''' Declared without a type, so the setter takes an Object and late binding converts it to
    ''' Boolean when it is stored.
    ''' </summary>
    Public WriteOnly Property CalcSubWoofers()
        Set(ByVal value)
            mCalcSubWoofers = value
        End Set
    End Property
    Public WriteOnly Property CalcSubWoofersSuper()
        Set(ByVal value)
            mCalcSubWoofersSuper = value
        End Set
    End Property
    ''' <summary>
    ''' PrintPage reads mConfigObj on every render, so this setter must run before the preview
    ''' draws. Because m_PrintDocument is WithEvents, assigning a new PrintDocument moves the
    ''' Handles PrintPage wiring to the new instance.
    ''' </summary>
    Public WriteOnly Property SpkrConfigObj()
        Set(ByVal value)
            mConfigObj = value
            Text = mConfigObj.ConfigName
            'Attach delegate function
            m_PrintDocument = New Printing.PrintDocument
            PrintDialog1.Document = m_PrintDocument
            PrintPreviewControl1.Document = m_PrintDocument

        End Set
    End Property
    ''' <summary>
    ''' Replaces the print document in the same way as SpkrConfigObj but leaves mConfigObj
    ''' unchanged.
    ''' </summary>
    Public WriteOnly Property PrintBitmap() As System.Drawing.Bitmap
        Set(ByVal Value As System.Drawing.Bitmap)
            m_PrintBitmap = Value
            m_PrintDocument = New Printing.PrintDocument
            PrintDialog1.Document = m_PrintDocument
            PrintPreviewControl1.Document = m_PrintDocument
        End Set
    End Property
#End Region
#Region "Event"
    ''' <summary>
    ''' Draws the whole summary on one page; e.HasMorePages is never set, so every speaker lands on
    ''' this single page. Labels go at x=90 and values at x=450. Each row moves YCoord down by the
    ''' label's measured height in headerFont plus PadValue, so the value text in printFont is not
    ''' measured except in the music-and-paging case.
    ''' </summary>
    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        Dim printFont As New System.Drawing.Font("Arial", 12)
        Dim subHeaderFont As New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        Dim headerFont As New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        Dim LeftFormat As New System.Drawing.StringFormat
        Dim CenterFormat As New System.Drawing.StringFormat
        Dim VerticalFormat As New System.Drawing.StringFormat
        Dim textSize As SizeF
        Dim StringData As String
        textSize = Nothing
        Dim XCoord As Integer = 90
        Dim XCoord2 As Integer = 450
        Dim YCoord As Integer = 50
        Dim PadValue As Integer = 5
        LeftFormat.LineAlignment = System.Drawing.StringAlignment.Near
        LeftFormat.Alignment = System.Drawing.StringAlignment.Near
        CenterFormat.LineAlignment = System.Drawing.StringAlignment.Center
        CenterFormat.Alignment = System.Drawing.StringAlignment.Center
        VerticalFormat.FormatFlags = System.Drawing.StringFormatFlags.DirectionVertical
        ' PictureBox1's image is drawn as a 50 by 51 logo in the top-left corner, left of the
        ' title at x=250.
        e.Graphics.DrawImage(PictureBox1.Image, 30, 15, 50, 51)
        e.Graphics.DrawString("DRADETIA Professional Ceiling Speaker Configurator", headerFont, New SolidBrush(Color.Black), 250, 10, LeftFormat)
        textSize = e.Graphics.MeasureString("Project Name: ", headerFont)
        e.Graphics.DrawString("Project Name: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        e.Graphics.DrawString(mConfigObj.ConfigName, printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
        ' YCoord is an Integer, so the Single height plus pad is rounded on each step. A label
        ' measuring 18.6 high moves the row down by 24 (18.6 + 5 = 23.6, rounded).
        YCoord += textSize.Height + PadValue
        textSize = e.Graphics.MeasureString("Print Date: ", headerFont)
        e.Graphics.DrawString("Print Date: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        e.Graphics.DrawString(FormatDateTime(Now, DateFormat.LongDate), printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
        YCoord += textSize.Height + PadValue

        'configuration
        Select Case mConfigObj.Config2
            ' Config2 picks the configuration text: 0 is music only, 1 is paging only and 2 is
            ' both. Any other value draws neither the configuration row nor the sound type row.
            Case 0
                textSize = e.Graphics.MeasureString("Configuration: ", headerFont)
                e.Graphics.DrawString("Configuration: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
                e.Graphics.DrawString("Music Only", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue

                textSize = e.Graphics.MeasureString("Desired Sound Type: ", headerFont)
                e.Graphics.DrawString("Desired Sound Type: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
                e.Graphics.DrawString(mConfigObj.Config3text, printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue
            Case 1
                textSize = e.Graphics.MeasureString("Configuration: ", headerFont)
                e.Graphics.DrawString("Configuration: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
                e.Graphics.DrawString("Paging Only", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue

                textSize = e.Graphics.MeasureString("Desired Sound Type: ", headerFont)
                e.Graphics.DrawString("Desired Sound Type: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
                e.Graphics.DrawString(mConfigObj.Config4text, printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue
            Case 2
                textSize = e.Graphics.MeasureString("Configuration: ", headerFont)
                e.Graphics.DrawString("Configuration: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
                e.Graphics.DrawString("Music and Paging", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue

                textSize = e.Graphics.MeasureString("Desired Sound Type: ", headerFont)
                e.Graphics.DrawString("Desired Sound Type: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
                ' For music and paging, the value is four lines joined by vbLf & vbCr. The value
                ' itself is measured in printFont, so YCoord clears the whole block rather than
                ' one label height.
                textSize = e.Graphics.MeasureString("---Music--" & vbLf & vbCr & mConfigObj.Config3text & vbLf & vbCr & "---Paging--" & vbLf & vbCr & mConfigObj.Config4text, printFont)
                e.Graphics.DrawString("---Music--" & vbLf & vbCr & mConfigObj.Config3text & vbLf & vbCr & "---Paging--" & vbLf & vbCr & mConfigObj.Config4text, printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue
        End Select

        ' Spl ends up as the larger of Config3 and Config4, and a non-numeric value counts as 0.
        ' For example, Config3 "85" with Config4 "90" prints 90dB, and Config3 "85" with a
        ' non-numeric Config4 prints 85dB. The three Ifs together cover every ordering.
        Dim Spl3 As Integer = 0
        Dim Spl4 As Integer = 0
        Dim Spl As Integer = 0
        If IsNumeric(mConfigObj.Config3) Then
            Spl3 = mConfigObj.Config3
        End If
        If IsNumeric(mConfigObj.Config4) Then
            Spl4 = mConfigObj.Config4
        End If
        If Spl3 > Spl4 Then
            Spl = Spl3
        End If
        If Spl3 < Spl4 Then
            Spl = Spl4
        End If
        If Spl3 = Spl4 Then
            Spl = Spl3
        End If
        textSize = e.Graphics.MeasureString("Recommended Minimum Sound Level (dB): ", headerFont)
        e.Graphics.DrawString("Recommended Minimum Sound Level (dB): ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        e.Graphics.DrawString(Spl & "dB", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
        YCoord += textSize.Height + PadValue

        textSize = e.Graphics.MeasureString("Room Dimensions: ", headerFont)
        e.Graphics.DrawString("Room Dimensions: ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        YCoord += textSize.Height + PadValue
        textSize = e.Graphics.MeasureString("Room Floor Area: ", headerFont)
        ' Room detail rows are indented 50 units, to x=140, under the Room Dimensions heading.
        e.Graphics.DrawString("Room Floor Area: ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
        e.Graphics.DrawString(mConfigObj.Config5Len & " (Square " & UnitName & ")", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
        YCoord += textSize.Height + PadValue
        textSize = e.Graphics.MeasureString("Width: ", headerFont)
        e.Graphics.DrawString("Height: ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
        e.Graphics.DrawString(mConfigObj.Config5Ceiling & " (" & UnitName & ")", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
        YCoord += textSize.Height + PadValue

        ' Advancing a second time with the same textSize leaves an empty row's worth of space
        ' before the note lines.
        YCoord += textSize.Height + PadValue
        StringData = "Once a speaker model has been identified, please use the DRADETIA DSD program"
        ' DrawString at a point does not wrap, so the note is split into two separately measured
        ' and drawn lines in the smaller italic font.
        textSize = e.Graphics.MeasureString(StringData, subHeaderFont)
        e.Graphics.DrawString(StringData, subHeaderFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        YCoord += textSize.Height + PadValue
        StringData = "(available from the DRADETIAPro.com site) to more precisely compute quantity and placement"
        textSize = e.Graphics.MeasureString(StringData, subHeaderFont)
        e.Graphics.DrawString(StringData, subHeaderFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        YCoord += textSize.Height + PadValue

        mConfigObj.SelectedSpeakers.Reset()
        Dim SpeakerCount As Integer = 0
        Dim SelectedSpeaker As NewSpkrConfig.ClsSpeaker
        Dim SpacingText As String
        Dim CalcSub As Object
        Dim CalcSubSuper As Object
        ' Each selected speaker gets a block numbered from 1. The block opens with a 600-unit rule
        ' from x=90 to x=690, followed by indented detail rows.
        For Each SelectedSpeaker In mConfigObj.SelectedSpeakers
            SpeakerCount += 1
            e.Graphics.DrawLine(New Pen(Color.Black), XCoord, YCoord, XCoord + 600, YCoord)
            YCoord += PadValue
            textSize = e.Graphics.MeasureString("Selected Speaker #" & SpeakerCount.ToString & ": ", headerFont)
            e.Graphics.DrawString("Selected Speaker #" & SpeakerCount.ToString & ": ", headerFont, New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
            e.Graphics.DrawString(SelectedSpeaker.Model, printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
            YCoord += textSize.Height + PadValue
            textSize = e.Graphics.MeasureString("Tap Settings: ", headerFont)
            e.Graphics.DrawString("Tap Settings: ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            e.Graphics.DrawString(SelectedSpeaker.Tap, printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
            YCoord += textSize.Height + PadValue
            textSize = e.Graphics.MeasureString("Qty Required: ", headerFont)
            e.Graphics.DrawString("Qty Required: ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            e.Graphics.DrawString(SelectedSpeaker.TotalSpeakers, printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
            YCoord += textSize.Height + PadValue


            'Spacing Distance
            If Units = "metric" Then
                ' The spacing is the square root of SqFt in feet, times 0.305 for meters, to 2
                ' decimals as on Step 5. For SqFt 100 this gives 3.05 metric, or 10 otherwise.
                SpacingText = Math.Round(Math.Sqrt(SelectedSpeaker.SqFt) * 0.305, 2)
            Else
                ' Spacing is the square root of the speaker's SqFt, rounded to 2 decimals. For
                ' SqFt 64 this gives 8.
                SpacingText = Math.Round(Math.Sqrt(SelectedSpeaker.SqFt), 2)
            End If
            textSize = e.Graphics.MeasureString("Spacing Distance: ", headerFont)
            e.Graphics.DrawString("Spacing Distance: ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            e.Graphics.DrawString(SpacingText & " (" & UnitName & ")", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
            YCoord += textSize.Height + PadValue
            textSize = e.Graphics.MeasureString("Continuous SPL Capability (dB): ", headerFont)
            e.Graphics.DrawString("Continuous SPL Capability (dB): ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            e.Graphics.DrawString(SelectedSpeaker.dB & "dB", printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
            YCoord += textSize.Height + PadValue
            If mCalcSubWoofers = True Then
                textSize = e.Graphics.MeasureString("Extended Bass SubWoofers: ", headerFont)
                e.Graphics.DrawString("Extended Bass SubWoofers: ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
                ' Subwoofer count is TotalSpeakers times SubWooferRationMultiplier divided by
                ' SubWooferRatio. For example, 10 speakers with multiplier 1 and ratio 4 gives
                ' 2.5.
                CalcSub = (SelectedSpeaker.TotalSpeakers * SelectedSpeaker.SubWooferRationMultiplier) / SelectedSpeaker.SubWooferRatio
                ' Math.Round rounds halves to even, so 2.5 prints as 2 and 3.5 prints as 4.
                e.Graphics.DrawString(Math.Round(CalcSub), printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue
            End If
            If mCalcSubWoofersSuper = True Then
                textSize = e.Graphics.MeasureString("Superior Bass SubWoofers: ", headerFont)
                e.Graphics.DrawString("Superior Bass SubWoofers: ", headerFont, New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
                ' Same calculation as the extended bass row, using the Loud multiplier and ratio.
                CalcSubSuper = (SelectedSpeaker.TotalSpeakers * SelectedSpeaker.SubWooferRationMultiplierLoud) / SelectedSpeaker.SubWooferRatioLoud
                e.Graphics.DrawString(Math.Round(CalcSubSuper), printFont, New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
                YCoord += textSize.Height + PadValue
            End If

        Next

    End Sub
    ''' <summary>
    ''' The Zoom of 0.75 set here does not last. Writing 100 to txtZoom raises txtZoom_TextChanged,
    ''' which sets the track bar to 100 and the preview zoom to 1.0.
    ''' </summary>
    Private Sub FrmPrintPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrintPreviewControl1.Document = New Printing.PrintDocument
        PrintPreviewControl1.Document = m_PrintDocument
        PrintPreviewControl1.Zoom = 0.75
        txtZoom.Text = 100
    End Sub
    Private Sub MnuZm200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuZm200.Click
        ' Each preset sets Zoom directly and then writes the matching percent to txtZoom. The
        ' TextChanged handler then syncs the track bar and reapplies the same zoom.
        PrintPreviewControl1.Zoom = 2.0
        txtZoom.Text = 200
    End Sub
    Private Sub MnuZm100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuZm100.Click
        PrintPreviewControl1.Zoom = 1.0
        txtZoom.Text = 100
    End Sub
    Private Sub mnuZm75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZm75.Click
        PrintPreviewControl1.Zoom = 0.75
        txtZoom.Text = 75
    End Sub
    Private Sub FrmPrintPreview_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the preview 50 pixels narrower and 100 pixels shorter than the form as it resizes.
        PrintPreviewControl1.Width = Me.Width - 50
        PrintPreviewControl1.Height = Me.Height - 100
    End Sub

    Private Sub MnuFileRevise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFileRevise.Click
        'Revise Design
        ShowWizardScreens(mConfigObj, True, False, False, Nothing)
    End Sub

    Private Sub MnuFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFilePrint.Click
        'print document
        Try
            ' This local dialog hides the form's PrintDialog1 field within this method. It gets
            ' the shared PrintSettings object, so printer choices made here carry over to later
            ' prints.
            Dim PrintDialog1 As New PrintDialog
            PrintDialog1.PrinterSettings = PrintSettings
            ' The preview's document is m_PrintDocument, so the printed page is drawn by the same
            ' PrintPage handler as the preview.
            PrintDialog1.Document = PrintPreviewControl1.Document
            Dim myRes As DialogResult = PrintDialog1.ShowDialog()
            If myRes = DialogResult.OK Then
                ' Mono's preview leaves its own controller on the document; a standard controller sends
                ' the page to the printer.
                PrintDialog1.Document.PrintController = New Printing.StandardPrintController
                PrintDialog1.Document.Print()
            End If
        Catch ex As Exception
            ' Any exception during the dialog or printing, not only a missing printer, ends here
            ' with this one message.
            MsgBox("Error printing document, please verify that at least one printer is installed")
        Finally
        End Try
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
        End If
    End Sub

    Private Sub MnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFileSave.Click
        ' Saving is handed entirely to the configuration object.
        mConfigObj.SaveConfig()
    End Sub

    Private Sub MnuCustZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myFrmCustZoom As New FrmCustomZoom
        Try
            ' The zoom dialog is modal and owned by this form, and only an OK result changes the
            ' zoom.
            Dim myRes As DialogResult = myFrmCustZoom.ShowDialog(Me)
            If myRes = DialogResult.OK Then
                ' GetZoom is a percentage, so 150 becomes a Zoom of 1.5.
                PrintPreviewControl1.Zoom = myFrmCustZoom.GetZoom / 100
            End If
        Finally
            ' The Finally block closes and disposes the dialog even if ShowDialog throws.
            myFrmCustZoom.Close()
            myFrmCustZoom.Dispose()
            myFrmCustZoom = Nothing
        End Try

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar sets zoom only indirectly: its value goes into txtZoom, and the
        ' TextChanged handler validates and applies it.
        txtZoom.Text = TrackBar1.Value
    End Sub
    Private Sub txtZoom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZoom.TextChanged
        ' A blank or all-space box is ignored, so the user can clear the field while typing
        ' without getting an error.
        If Len(Trim(txtZoom.Text)) > 0 Then
            If Not IsNumeric(txtZoom.Text) Then
                MessageBox.Show("Zoom value must be numeric, please try again", "Zoom Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf CInt(txtZoom.Text) < 1 Or CInt(txtZoom.Text) > 300 Then
                MessageBox.Show("Zoom value must be between 1% and 300%, please try again", "Zoom Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                TrackBar1.Value = txtZoom.Text
                ' A valid value updates both controls, for example "150" sets the track bar to 150
                ' and Zoom to 1.5.
                PrintPreviewControl1.Zoom = CDbl(txtZoom.Text) / 100
            End If
        End If
    End Sub

    Private Sub mnuZm50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZm50.Click
        ' Same pattern as the other presets: Zoom 0.5, then 50 written to txtZoom so the track bar
        ' follows.
        PrintPreviewControl1.Zoom = 0.5
        txtZoom.Text = 50
    End Sub
#End Region
End Class
