''' <summary>
''' Shows a print preview of a speaker configuration and prints it as pages listing each selected
''' speaker with its tap, quantity, spacing, sound level and, optionally, subwoofer count. A
''' configuration object must be set through SpkrConfigObj before any page renders, because that
''' setter creates the print document that the dialog, preview control and PrintPage handler all
''' share. PrintPage is raised once per page and carries its position between pages in mNextSpeaker.
''' Zoom can be changed from menus, a track bar or a text box, and each of these routes ends in
''' txtZoom_TextChanged, which applies the value to the preview.
''' </summary>
Public Class FrmPrintSPL

    'New calls the Sub New procedure that is supplied by the Windows Form Designer
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private m_PrintBitmap As Bitmap

    'Used to draw print preview page
    Private WithEvents m_PrintDocument As Printing.PrintDocument

    ''' <summary>
    ''' Source of every speaker row and of the project name printed on each page; PrintPage
    ''' dereferences it, so it must be set before preview or print.
    ''' </summary>
    Private mConfigObj As NewSpkrConfig
    ''' <summary>
    ''' When True, each speaker block gets a sixth row with the subwoofer quantity.
    ''' </summary>
    Private mCalcSubWoofers As Boolean = False
    ' The number of speakers already drawn on earlier pages of the print in progress.
    Private mNextSpeaker As Integer = 0

    'print bitmap to screen
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    Private Const SRCCOPY As Integer = &HCC0020

#Region "    Member Properties"
    ''' <summary>
    ''' The value goes through CType to Boolean, so a value that cannot convert throws there rather
    ''' than at print time.
    ''' </summary>
    Public WriteOnly Property CalcSubWoofers() As Object
        Set(ByVal Value As Object)
            mCalcSubWoofers = CType(Value, Boolean)
        End Set
    End Property


    ''' <summary>
    ''' Because m_PrintDocument is declared WithEvents, assigning a new document here moves the
    ''' PrintPage handler onto it; the dialog and preview are rebound so all three use the same
    ''' instance.
    ''' </summary>
    Public WriteOnly Property SpkrConfigObj() As Object
        Set(ByVal Value As Object)
            mConfigObj = CType(Value, NewSpkrConfig)
            Me.Text = mConfigObj.ConfigName
            Me.m_PrintDocument = New Printing.PrintDocument
            Me.PrintDialog1.Document = Me.m_PrintDocument
            Me.PrintPreviewControl1.Document = Me.m_PrintDocument
        End Set
    End Property


    ''' <summary>
    ''' Replaces the print document just as SpkrConfigObj does, so whichever setter runs last owns
    ''' the document the preview shows.
    ''' </summary>
    Public WriteOnly Property PrintBitmap() As Bitmap

        Set(ByVal Value As Bitmap)
            m_PrintBitmap = Value
            Me.m_PrintDocument = New Printing.PrintDocument
            Me.PrintDialog1.Document = Me.m_PrintDocument
            Me.PrintPreviewControl1.Document = Me.m_PrintDocument
        End Set

    End Property


#End Region

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        Dim printFont As New Font("Arial", 12)
        Dim subHeaderFont As New Font("Arial", 9, FontStyle.Italic)
        Dim headerFont As New Font("Arial", 12, FontStyle.Bold)
        Dim SpacingText As String

        Dim LeftFormat As New StringFormat
        Dim CenterFormat As New StringFormat
        Dim VerticalFormat As New StringFormat
        Dim textSize As New SizeF(0, 0)

        ' XCoord is the left x position for the labels, XCoord2 is the x position of the value
        ' column, and YCoord is the running vertical position, which starts at 50 and grows down
        ' the page.
        Dim XCoord As Integer = 90
        Dim XCoord2 As Integer = 300
        Dim YCoord As Integer = 50
        ' Vertical gap added after each row and after each separator line.
        Dim PadValue As Integer = 5


        'Set format for strings near.
        LeftFormat.LineAlignment = StringAlignment.Near
        LeftFormat.Alignment = StringAlignment.Near

        'Set format for strings center on origin
        CenterFormat.LineAlignment = StringAlignment.Center
        CenterFormat.Alignment = StringAlignment.Center

        'Set format for verticle strings
        VerticalFormat.FormatFlags = StringFormatFlags.DirectionVertical

        'print image
        e.Graphics.DrawImage(Me.PictureBox1.Image, 30, 15, 50, 51)

        'print header
        e.Graphics.DrawString("DRADETIA Professional Ceiling Speaker Configurator", headerFont, _
                                 New SolidBrush(Color.Black), 250, 10, LeftFormat)

        'print project info
        textSize = e.Graphics.MeasureString("Project Name: ", headerFont)
        ' Each row advances by the height of its bold label, measured just before drawing, plus
        ' PadValue.
        e.Graphics.DrawString("Project Name: ", headerFont, _
                                New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        e.Graphics.DrawString(Me.mConfigObj.ConfigName, printFont, _
                                      New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)

        ' YCoord is an Integer, so adding the Single height rounds the result. For example,
        ' 50 + 18.6 + 5 = 73.6 is stored as 74.
        YCoord = YCoord + textSize.Height + PadValue
        ' The header, project name and date are redrawn on every page, since each PrintPage call
        ' starts again at YCoord 50.
        textSize = e.Graphics.MeasureString("Print Date: ", headerFont)
        e.Graphics.DrawString("Print Date: ", headerFont, _
                                 New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
        e.Graphics.DrawString(FormatDateTime(Now, DateFormat.LongDate), printFont, _
                                      New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)
        YCoord = YCoord + textSize.Height + PadValue

        'add each speaker to print doc with tap and spacing
        Dim ModList As NewSpkrConfig.ClsSpeakerModel
        ModList = Me.mConfigObj.GetAll
        Dim i As Integer = 0
        ' Each page goes on from the first speaker not yet drawn. A speaker whose rows would pass
        ' the bottom margin starts the next page, and the last page starts the next print afresh.
        For Each Item As NewSpkrConfig.ClsSpeaker In ModList
            ' i counts from 1 and keeps counting across pages, so speaker numbers continue from
            ' page to page.
            i += 1
            If i <= mNextSpeaker Then Continue For
            ' Room is reserved for six rows plus a pad before a block starts, using the last
            ' measured row height. For example, with a height of 19, PadValue 5 and YCoord 900,
            ' the test gives 900 + 5 + 6 × 24 = 1049, which exceeds a bottom margin of 1000, so
            ' the page ends. Setting mNextSpeaker to i - 1 makes the next call skip speakers 1 to
            ' i - 1 and start with speaker i.
            If YCoord + PadValue + 6 * (textSize.Height + PadValue) > e.MarginBounds.Bottom Then
                mNextSpeaker = i - 1
                e.HasMorePages = True
                Exit Sub
            End If
            ' A 600-unit rule separates each speaker block from the one above.
            e.Graphics.DrawLine(New Pen(Color.Black), XCoord, YCoord, XCoord + 600, YCoord)
            YCoord += PadValue
            textSize = e.Graphics.MeasureString("Selected Speaker #" & i.ToString & ": ", headerFont)
            e.Graphics.DrawString("Selected Speaker #" & i.ToString & ": ", headerFont, _
                                         New SolidBrush(Color.Black), XCoord, YCoord, LeftFormat)
            e.Graphics.DrawString(Item.Model, printFont, _
                                          New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)

            YCoord = YCoord + textSize.Height + PadValue

            textSize = e.Graphics.MeasureString("Tap Settings: ", headerFont)
            e.Graphics.DrawString("Tap Settings: ", headerFont, _
                                       New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            e.Graphics.DrawString(Item.Tap, printFont, _
                                          New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)

            YCoord = YCoord + textSize.Height + PadValue


            textSize = e.Graphics.MeasureString("Qty Required: ", headerFont)
            e.Graphics.DrawString("Qty Required: ", headerFont, _
                                      New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            e.Graphics.DrawString(CStr(Item.TotalSpeakers), printFont, _
                                          New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)

            YCoord = YCoord + textSize.Height + PadValue


            If Units = "metric" Then
                ' The spacing is the square root of SqFt in feet, times 0.305 for meters, to two
                ' decimals as on Step 5. For example, with SqFt = 100 the metric branch gives
                ' 3.05 and the other branch gives 10. Any value other than "metric" takes the
                ' second branch.
                SpacingText = Math.Round(Math.Sqrt(Item.SqFt) * 0.305, 2)
            Else
                SpacingText = Math.Round(Math.Sqrt(Item.SqFt), 2)
            End If


            textSize = e.Graphics.MeasureString("Spacing Distance: ", headerFont)
            e.Graphics.DrawString("Spacing Distance: ", headerFont, _
                                               New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            ' The unit name follows the number in parentheses, with no space between them.
            e.Graphics.DrawString(SpacingText & "(" & UnitName & ")", printFont, _
                                                                                   New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)

            YCoord = YCoord + textSize.Height + PadValue


            textSize = e.Graphics.MeasureString("SPL Capability: ", headerFont)
            e.Graphics.DrawString("SPL Capability: ", headerFont, _
                                     New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
            e.Graphics.DrawString(CStr(Item.dB), printFont, _
                                          New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)

            YCoord = YCoord + textSize.Height + PadValue
            If mCalcSubWoofers Then

                ' Only the height of this measurement is used, so the measured label text does not
                ' have to match the drawn label.
                textSize = e.Graphics.MeasureString("SubWoofers Required: ", headerFont)
                e.Graphics.DrawString("SubWoofer Qty: ", headerFont, _
                                         New SolidBrush(Color.Black), XCoord + 50, YCoord, LeftFormat)
                ' Math.Round uses banker's rounding here: 10 / 4 = 2.5 prints 2, and 14 / 4 = 3.5
                ' prints 4.
                e.Graphics.DrawString(CStr(Math.Round(Item.TotalSpeakers / Item.SubWooferRatio)), printFont, _
                                              New SolidBrush(Color.Black), XCoord2, YCoord, LeftFormat)

                YCoord = YCoord + textSize.Height + PadValue
            End If

        Next
        mNextSpeaker = 0

    End Sub
    ''' <summary>
    ''' The zoom is first set to 0.75. Setting txtZoom to 100 then raises TextChanged, which sets
    ''' the zoom to 1.0 and moves the track bar to 100, so the form opens at 100%.
    ''' </summary>
    Private Sub FrmPrintSPL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.PrintPreviewControl1.Document = New Printing.PrintDocument

        Me.PrintPreviewControl1.Document = Me.m_PrintDocument
        Me.PrintPreviewControl1.Zoom = 0.75

        Me.txtZoom.Text = 100


    End Sub

    ''' <summary>
    ''' Writing txtZoom also raises TextChanged, which sets the same zoom again and moves the track
    ''' bar to match. The 100, 75 and 50 items work the same way.
    ''' </summary>
    Private Sub MnuZm200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuZm200.Click
        Me.PrintPreviewControl1.Zoom = 2.0
        Me.txtZoom.Text = 200
    End Sub

    Private Sub MnuZm100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuZm100.Click
        Me.PrintPreviewControl1.Zoom = 1
        Me.txtZoom.Text = 100
    End Sub

    Private Sub mnuZm75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZm75.Click
        Me.PrintPreviewControl1.Zoom = 0.75
        Me.txtZoom.Text = 75
    End Sub

    ''' <summary>
    ''' The fixed offsets leave room around the preview for the form's other controls.
    ''' </summary>
    Private Sub FrmPrintSPL_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.PrintPreviewControl1.Width = Me.Width - 50
        Me.PrintPreviewControl1.Height = Me.Height - 100

    End Sub

    ''' <summary>
    ''' Hands the configuration this form prints back to ShowWizardScreens.
    ''' </summary>
    Private Sub MnuFileRevise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFileRevise.Click
        ShowWizardScreens(mConfigObj, True, False, False, Nothing)
    End Sub

    ''' <summary>
    ''' A new dialog is built each time and starts from the shared PrintSettings. It prints the
    ''' preview's document, so printing runs PrintPage again from speaker 1, because the last
    ''' preview pass reset mNextSpeaker.
    ''' </summary>
    Private Sub MnuFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFilePrint.Click
        Dim PrintIt As DialogResult

        Try
            Dim PrintDialog As New PrintDialog

            PrintDialog.PrinterSettings = PrintSettings
            PrintDialog.Document = Me.PrintPreviewControl1.Document
            PrintIt = PrintDialog.ShowDialog()
            If PrintIt = DialogResult.OK Then

                ' Mono's preview leaves its own controller on the document; a standard controller sends
                ' the page to the printer.
                PrintDialog.Document.PrintController = New Printing.StandardPrintController
                PrintDialog.Document.Print()
            End If
        Catch t As Exception
            ' Any exception, from the dialog or from printing, ends here; the exception details
            ' are not shown.
            MsgBox("Error printing document, please verify that at least one printer is installed")
        Finally

        End Try
    End Sub


    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.PrintDialog1.ShowDialog = DialogResult.OK Then
        End If
    End Sub

    ''' <summary>
    ''' Saving is left entirely to the configuration object.
    ''' </summary>
    Private Sub MnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFileSave.Click
        Me.mConfigObj.SaveConfig()
    End Sub

    ''' <summary>
    ''' GetZoom is taken as a percentage, so 150 becomes a zoom of 1.5. The Finally block closes and
    ''' disposes the dialog even if ShowDialog throws.
    ''' </summary>
    Private Sub MnuCustZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ZoomForm As New FrmCustomZoom
        Try
            Dim Rtn As DialogResult
            Rtn = ZoomForm.ShowDialog(Me)
            If Rtn = DialogResult.OK Then
                Me.PrintPreviewControl1.Zoom = CDbl(ZoomForm.GetZoom) / 100
            End If
        Finally
            ZoomForm.Close()
            ZoomForm.Dispose()
            ZoomForm = Nothing
        End Try
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Copying the value into txtZoom lets TextChanged apply the zoom, so the track bar and the
        ' text box share one path.
        Me.txtZoom.Text = Me.TrackBar1.Value
    End Sub

    Private Sub txtZoom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZoom.TextChanged
        ' Blank text is ignored, so the user can clear the box while typing. Each other change is
        ' validated at once.
        If Len(Trim(Me.txtZoom.Text)) > 0 Then
            If Not IsNumeric(Me.txtZoom.Text) Then
                MessageBox.Show("Zoom value must be numeric, please try again", "Zoom Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf CInt(Me.txtZoom.Text) < 1 Or CInt(Me.txtZoom.Text) > 300 Then
                MessageBox.Show("Zoom value must be between 1% and 300%, please try again", "Zoom Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' The track bar gets the rounded integer, but the zoom uses the exact value:
                ' "12.6" sets the track bar to 13 and the zoom to 0.126.
                Me.TrackBar1.Value = CInt(Me.txtZoom.Text)
                Me.PrintPreviewControl1.Zoom = CDbl(Me.txtZoom.Text) / 100
            End If

        End If

    End Sub

    Private Sub mnuZm50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZm50.Click
        Me.PrintPreviewControl1.Zoom = 0.5
        Me.txtZoom.Text = 50
    End Sub
End Class
