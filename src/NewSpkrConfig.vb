' Saves and reopens a speaker room setup as one tab-separated ASCII line, and picks matching
' ceiling speakers from the catalogue in mControl. SaveConfig writes the mConfig fields in a fixed
' order and OpenConfig reads them back by position, so the two must change together. GetResults
' filters the catalogue by ceiling height, loudness window and impedance settings, widening the
' window over up to four passes until something matches. GetAll lists the catalogue unfiltered.
' Both build a new list into mSpeakerResults, return it, and set mResultsRefreshed False while
' they run.
Option Strict Off
Option Explicit On

Partial Public Class NewSpkrConfig
    Inherits Object

    ''' <summary>
    ''' Each save or open call creates its dialog anew, so no filter or chosen path carries over
    ''' between calls.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Holds the list last built by GetResults or GetAll; the caller receives this same object, and
    ''' the next call replaces it with a new one.
    ''' </summary>
    Private mSpeakerResults As ClsSpeakerModel
    Private mSpeakerSortedResults As ClsSpeakerModel

#Region "Saving Configuration"
    ''' <summary>
    ''' Asks for a path and writes eleven fields, each followed by a tab, so the file ends with a
    ''' tab; cancelling the dialog writes nothing. The field order here is the index order
    ''' OpenConfig reads.
    ''' </summary>
    Public Sub SaveConfig()
        Dim FileName As String
        Dim TextLine As String
        Dim ByteData() As Byte = Nothing
        Dim ASCIIConvert As System.Text.ASCIIEncoding
        Dim FileStream As IO.FileStream = Nothing

        SaveFileDialog1 = New SaveFileDialog
        SaveFileDialog1.Filter = "Ceiling Speaker Configurator Files (*.csc)|*.csc"

        ' A blank or whitespace-only name falls back to the date as month_day_year, with no zero
        ' padding.
        If Len(Trim(mConfigName)) > 0 Then
            FileName = mConfigName
        Else
            FileName = CStr(Now.Month()) & "_" & CStr(Now.Day()) & "_" & CStr(Now.Year())
        End If

        ' Underscores replace spaces only in the suggested file name; mConfigName is still written
        ' as it stands, and the user may type any other name.
        SaveFileDialog1.FileName = Replace(FileName, " ", "_") & ".csc"
        SaveFileDialog1.CheckFileExists = False

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextLine = mConfig2 & vbTab
            TextLine = TextLine & mConfig2_Low_add.ToString & vbTab
            TextLine = TextLine & mConfig2_Low_Only.ToString & vbTab
            TextLine = TextLine & mConfig3.ToString & vbTab
            TextLine = TextLine & mConfig3Text & vbTab
            TextLine = TextLine & mConfig4.ToString & vbTab
            TextLine = TextLine & mConfig4Text & vbTab
            TextLine = TextLine & mConfig5Len.ToString & vbTab
            TextLine = TextLine & mConfig5Width.ToString & vbTab
            TextLine = TextLine & mConfig5Ceiling.ToString & vbTab
            TextLine = TextLine & mConfigName.ToString & vbTab

            ' FileMode.Create overwrites a file that already exists at the chosen path.
            FileStream = New IO.FileStream(SaveFileDialog1.FileName, IO.FileMode.Create)
            ASCIIConvert = New System.Text.ASCIIEncoding

            ' ASCII gives one byte per character, so the buffer is exactly the string length;
            ' characters outside ASCII are written as '?'.
            ReDim ByteData(TextLine.Length - 1)

            ASCIIConvert.GetBytes(TextLine, 0, TextLine.Length, ByteData, 0)
            FileStream.Write(ByteData, 0, ByteData.Length)

            FileStream.Close()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when a file was chosen and all eleven fields were assigned without error;
    ''' cancelling returns False and leaves the fields untouched.
    ''' </summary>
    Public Function OpenConfig() As Boolean
        Dim ByteData() As Byte = Nothing
        Dim ASCIIConvert As New System.Text.ASCIIEncoding
        Dim FileStream As IO.FileStream = Nothing
        OpenConfig = False
        OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Filter = "Ceiling Speaker Configurator Files (*.csc)|*.csc"
        Dim vars() As String
        Dim mString As String
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' True means a file was chosen; it turns False if the contents cannot be read.
            OpenConfig = True
            FileStream = New IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            ' The whole file goes into one buffer sized from its length; an empty file gives a
            ' zero-length array and an empty string.
            ReDim ByteData(FileStream.Length - 1)
            FileStream.Read(ByteData, 0, FileStream.Length)
            FileStream.Close()

            mString = ASCIIConvert.GetString(ByteData)
            ' Because SaveConfig ends every field with a tab, a saved file splits into twelve
            ' parts, the last one empty; only the first eleven are read.
            vars = Split(mString, vbTab)

            Try
                ' With Option Strict Off, these strings are converted implicitly to Integer,
                ' Boolean and Double. The Booleans must read "True" or "False", as written by
                ' ToString in SaveConfig. A file that is empty, short or does not convert shows a
                ' message and returns False, so its half-read values are not opened.
                mConfig2 = vars(0)
                mConfig2_Low_add = vars(1)
                mConfig2_Low_Only = vars(2)
                mConfig3 = vars(3)
                mConfig3Text = vars(4)
                mConfig4 = vars(5)
                mConfig4Text = vars(6)
                mConfig5Len = vars(7)
                mConfig5Width = vars(8)
                mConfig5Ceiling = vars(9)
                mConfigName = vars(10)

            Catch ex As Exception
                OpenConfig = False
                MsgBox("Error opening configuration, please verify that the file is a saved configuration")
            Finally
            End Try
        Else
            OpenConfig = False
        End If

        ' Clearing these locals only drops references and does not touch the fields just loaded.
        mString = Nothing
        vars = Nothing
        FileStream = Nothing
        ByteData = Nothing
        ASCIIConvert = Nothing

    End Function
#End Region

    ''' <summary>
    ''' dB is the target level; room sizes are feet, or metres when Units is "metric". Returns the
    ''' sorted matches, or an empty list when no pass matched.
    ''' </summary>
    Public Function GetResults(ByVal dB As Integer, ByVal RoomWidth As Integer, ByVal RoomLength As Integer) As ClsSpeakerModel
        mResultsRefreshed = False

        ' Integer product: a room whose area exceeds Integer range raises OverflowException before
        ' any pass runs.
        Dim Sqft As Integer = RoomWidth * RoomLength
        Dim i As Integer = 0
        Dim SpkrQty As Double
        Dim SpkrTotCost As Double

        i = 0
        ' Each pass sets a window around dB: pass 0 accepts dB to dB+2, pass 1 dB to dB+10, pass 2
        ' dB-1 to dB+22. With dB 80, a speaker at 88 is missed by pass 0 but found by pass 1.
        For i = 0 To 3
            Select Case i
                Case 0
                    mLowTol = 0
                    mHighTol = 2

                Case 1
                    mLowTol = 0
                    mHighTol = 10

                Case 2
                    mHighTol = 22
                    mLowTol = -1

                ' Pass 3 applies only to low-impedance-only setups: at 85 dB or less it raises the
                ' top to dB+35 and keeps the low edge of -1 from pass 2; above 85 it repeats pass
                ' 2's window. For other setups, setting mResultsRefreshed skips the pass.
                Case 3
                    If mConfig2_Low_Only Then
                        If dB <= 85 Then
                            mHighTol = 35
                        End If
                    Else
                        mResultsRefreshed = True
                    End If

            End Select
            ' A new empty list is made per pass, so a pass that found nothing leaves nothing
            ' behind.
            If Not mResultsRefreshed Then
                'Find speaker with intersect
                mSpeakerResults = New ClsSpeakerModel("Results", "Results")
                Dim minHgt As Integer
                Dim maxHgt As Integer
                Dim mincalcHgt As Integer
                Dim maxcalcHgt As Integer
                mControl.Reset()
                For Each mSpkr As ClsSpeaker In mControl
                    ' In metric mode both heights are divided by 0.305 into feet, and the
                    ' square-metre area is multiplied by 10.76 into square feet before dividing by
                    ' the speaker's SqFt coverage.
                    If Units = "metric" Then
                        minHgt = Math.Floor(mSpkr.CeilingHeight / 0.305)
                        maxHgt = Math.Ceiling(mSpkr.CeilingHeight / 0.305)
                        mincalcHgt = Math.Floor(mConfig5Ceiling / 0.305)
                        maxcalcHgt = Math.Ceiling(mConfig5Ceiling / 0.305)
                        SpkrQty = (Sqft * 10.76) / mSpkr.SqFt
                        SpkrTotCost = SpkrQty * mSpkr.Cost
                    Else
                        minHgt = Math.Floor(mSpkr.CeilingHeight)
                        maxHgt = Math.Ceiling(mSpkr.CeilingHeight)
                        mincalcHgt = Math.Floor(mConfig5Ceiling)
                        maxcalcHgt = Math.Ceiling(mConfig5Ceiling)
                        ' Quantity is area over coverage and is not rounded: a 20 by 30 room (600)
                        ' with 150 sq ft coverage gives 4, and with 400 coverage gives 1.5.
                        SpkrQty = Sqft / mSpkr.SqFt
                        SpkrTotCost = SpkrQty * mSpkr.Cost
                    End If
                    ' Small rooms still report at least one speaker.
                    If SpkrQty < 1 Then
                        SpkrQty = 1
                    End If

                    ' Low-impedance-only setups take only LowImp speakers; otherwise standard
                    ' speakers are taken, and LowImp ones too when mConfig2_Low_add is set.
                    If mConfig2_Low_Only Then
                        ' Height matches when the speaker's floor-to-ceiling whole-foot span lies
                        ' inside the configured span. A 9.5 ft setting spans 9 to 10 and accepts
                        ' speakers at 9, 9.5 or 10; a 9 ft setting spans 9 to 9 and accepts only
                        ' exactly 9.
                        If minHgt >= mincalcHgt And maxHgt <= maxcalcHgt Then  'speaker correct height
                            If mSpkr.dB >= mLowTol + dB And mSpkr.dB <= mHighTol + dB Then  'speaker correct db
                                If mSpkr.LowImp = True Then
                                    Dim go As Boolean = True
                                    mSpeakerResults.Reset()
                                    ' An entry whose model and tap are already listed is skipped,
                                    ' so the first catalogue entry with that pair is the one kept.
                                    For Each aSpkr As ClsSpeaker In mSpeakerResults
                                        If aSpkr.Model = mSpkr.Model And aSpkr.Tap = mSpkr.Tap Then
                                            go = False
                                        End If
                                    Next
                                    If go Then
                                        ' Subwoofer calculation is passed as False here, and the
                                        ' height is stored converted to feet in metric mode.
                                        mSpeakerResults.AddSpeaker(mSpkr.Model, mSpkr.SubWoofModel, False, mSpkr.LowImp, mSpkr.CeilingHeight / If(Units = "metric", 0.305, 1), mSpkr.Tap, mSpkr.dB, mSpkr.SqFt, SpkrQty, mSpkr.SubWooferRatio, mSpkr.SubWooferRationMultiplier, mSpkr.SubWooferRatioLoud, mSpkr.SubWooferRationMultiplierLoud, SpkrTotCost)
                                    End If
                                End If
                            End If
                        End If
                    Else
                        If minHgt >= mincalcHgt And maxHgt <= maxcalcHgt Then  'speaker correct height
                            If mSpkr.dB >= mLowTol + dB And mSpkr.dB <= mHighTol + dB Then  'speaker correct db
                                If mSpkr.LowImp = False Then
                                    Dim go As Boolean = True
                                    mSpeakerResults.Reset()
                                    For Each aSpkr As ClsSpeaker In mSpeakerResults
                                        If aSpkr.Model = mSpkr.Model And aSpkr.Tap = mSpkr.Tap Then
                                            go = False
                                        End If
                                    Next
                                    If go Then
                                        mSpeakerResults.AddSpeaker(mSpkr.Model, mSpkr.SubWoofModel, False, mSpkr.LowImp, mSpkr.CeilingHeight / If(Units = "metric", 0.305, 1), mSpkr.Tap, mSpkr.dB, mSpkr.SqFt, SpkrQty, mSpkr.SubWooferRatio, mSpkr.SubWooferRationMultiplier, mSpkr.SubWooferRatioLoud, mSpkr.SubWooferRationMultiplierLoud, SpkrTotCost)
                                    End If
                                ElseIf mConfig2_Low_add Then
                                    Dim go As Boolean = True
                                    mSpeakerResults.Reset()
                                    For Each aSpkr As ClsSpeaker In mSpeakerResults
                                        If aSpkr.Model = mSpkr.Model And aSpkr.Tap = mSpkr.Tap Then
                                            go = False
                                        End If
                                    Next
                                    If go Then
                                        mSpeakerResults.AddSpeaker(mSpkr.Model, mSpkr.SubWoofModel, False, mSpkr.LowImp, mSpkr.CeilingHeight / If(Units = "metric", 0.305, 1), mSpkr.Tap, mSpkr.dB, mSpkr.SqFt, SpkrQty, mSpkr.SubWooferRatio, mSpkr.SubWooferRationMultiplier, mSpkr.SubWooferRatioLoud, mSpkr.SubWooferRationMultiplierLoud, SpkrTotCost)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
                mSpeakerResults.Reset()
                If mSpeakerResults.Count >= 1 Then
                    ' Setting the counter to 4 ends the For loop after this pass, so the narrowest
                    ' window with any match decides the results.
                    i = 4
                End If
            End If
        Next
        ' Reached even when every pass found nothing; the list is then empty but not Nothing,
        ' since pass 0 always creates one.
        mSpeakerResults.Sort()
        mResultsRefreshed = True

        mSpeakerResults.Reset()
        GetResults = mSpeakerResults
    End Function

    ''' <summary>
    ''' Lists every catalogue speaker unfiltered, with heights converted as in GetResults and
    ''' SubWoofCalc passed through instead of False.
    ''' </summary>
    Public Function GetAll() As ClsSpeakerModel
        mResultsRefreshed = False
        Dim t As ClsSpeaker = Nothing

        ' Each call starts a new list and walks the whole catalogue from its start, so every
        ' speaker is listed once. Quantity is passed as 0, and the unit cost goes in the
        ' total-cost argument.
        mSpeakerResults = New ClsSpeakerModel("Results", "Results")
        mControl.Reset()
        For Each t In mControl
            mSpeakerResults.AddSpeaker(t.Model, t.SubWoofModel, t.SubWoofCalc, t.LowImp, t.CeilingHeight / If(Units = "metric", 0.305, 1), t.Tap, t.dB, t.SqFt, 0, t.SubWooferRatio, t.SubWooferRationMultiplier _
                                       , t.SubWooferRatioLoud, t.SubWooferRationMultiplierLoud, t.Cost)
        Next

        ' Unlike GetResults, this leaves mResultsRefreshed False.
        GetAll = mSpeakerResults

    End Function

End Class
