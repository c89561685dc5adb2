''' <summary>
''' Holds one ceiling speaker configuration, a fixed catalogue of speaker rows built in the
''' constructor, and a filter that picks the rows matching a requested sound level, the configured
''' ceiling height and an impedance choice. Configuration values come in through the properties.
''' Their setters clear mResultsRefreshed when a value changes and keep the two _Low flags equal.
''' SaveConfig writes the values to disk as one tab-separated ASCII line, and OpenConfig splits that
''' line back by position. GetResults walks the catalogue, copies each matching row into a new
''' ClsSpeakerModel with a speaker count for the room, and sorts that list by the count. ClsSpeaker
''' is one catalogue row, and ClsSpeakerModel is a growable array of rows that For Each can walk.
''' </summary>
Public Class NewSpkrConfigBackup

    ''' <summary>
    ''' Name of the configuration. It is written as the last field of the saved file, and SaveConfig
    ''' offers it as the default file name when it is not blank.
    ''' </summary>
    Private mConfigName As String = ""

    ''' <summary>
    ''' These two values set the accepted dB window in GetResults. A speaker passes when its dB lies
    ''' between requested + mLowTol and requested + mHighTol, both inclusive, so a request of 90
    ''' accepts rows of 90, 91 and 92.
    ''' </summary>
    Private mLowTol As Integer = 0
    Private mHighTol As Integer = 2

    ''' <summary>
    ''' Selector read by the Config2 setter: setting it to 0 clears mConfig4, and setting it to 1
    ''' clears mConfig3. It is saved as the first field, at index 0.
    ''' </summary>
    Private mConfig2 As Integer = 0

    ''' <summary>
    ''' Saved as the second field, at index 1. The Config2 setter sets it to 0 when Config2 is set
    ''' to 1.
    ''' </summary>
    Private mConfig3 As Integer = 0
    Private mConfig3Text As String = ""
    ''' <summary>
    ''' Low-impedance choice. The Config3_Low and Config4_Low setters write both flags. GetResults
    ''' keeps only rows with LowImp True when either flag is True, and only rows with LowImp False
    ''' when both are False.
    ''' </summary>
    Private mConfig3_Low As Boolean = False


    ''' <summary>
    ''' Saved as the fifth field, at index 4. The Config2 setter sets it to 0 when Config2 is set to
    ''' 0.
    ''' </summary>
    Private mConfig4 As Integer = 0
    Private mConfig4_Low As Boolean = False
    Private mConfig4Text As String = ""

    ''' <summary>
    ''' Room sizes, saved at indexes 7 to 9 with the culture-dependent Double.ToString.
    ''' mConfig5Ceiling is the ceiling height that GetResults matches each row against.
    ''' </summary>
    Private mConfig5Len As Double = 0
    Private mConfig5Width As Double = 0
    ''' <summary>
    ''' A fractional ceiling widens the match. In GetResults, 12.5 gives the whole-number range 12
    ''' to 13, while 12 gives only 12.
    ''' </summary>
    Private mConfig5Ceiling As Double = 0

    ''' <summary>
    ''' Full catalogue, filled once by the constructor. GetResults only reads it and copies matching
    ''' rows out of it.
    ''' </summary>
    Private mControl As ClsSpeakerModel
    ''' <summary>
    ''' List built by GetResults and handed to the caller. The caller holds the same object this
    ''' field points to until the next call replaces the field with a new list.
    ''' </summary>
    Private mSpeakerResults As ClsSpeakerModel
    Private mSpeakerSortedResults As ClsSpeakerModel
    ''' <summary>
    ''' Stays Nothing until ClearSelectedSpeakers or the SelectedSpeakers setter assigns a list.
    ''' </summary>
    Private mSelectedSpeakers As ClsSpeakerModel
    ''' <summary>
    ''' Each setter clears it when its value changes, and GetResults sets it True at the end.
    ''' GetResults also clears it on entry, so every call rebuilds the result list.
    ''' </summary>
    Private mResultsRefreshed As Boolean = False

    ''' <summary>
    ''' SaveConfig and OpenConfig each create a new dialog on every call and store it in these
    ''' fields.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Asks for a file name and writes the configuration as one line of eleven tab-separated
    ''' fields, in the order OpenConfig reads them back. Nothing is written if the dialog is
    ''' cancelled.
    ''' </summary>
    Public Sub SaveConfig()
        Dim output As String
        Dim data() As Byte

        Dim enc As System.Text.ASCIIEncoding
        Dim filestream As System.IO.FileStream


        SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog

        SaveFileDialog1.Filter = "Ceiling Speaker Configurator Files (*.csc)|*.csc"


        Dim FileNameContainer As String

        ' A blank or all-space name falls back to month_day_year from the current clock, with no
        ' zero padding on month or day.
        If Len(Trim(mConfigName)) > 0 Then
            FileNameContainer = mConfigName
        Else
            FileNameContainer = CStr(Now.Month) & "_" & CStr(Now.Day) & "_" & CStr(Now.Year)
        End If

        ' Spaces become underscores, so a name of "Main Hall" is offered as "Main_Hall.csc".
        SaveFileDialog1.FileName = Replace(FileNameContainer, " ", "_") & ".csc"

        ' The chosen target may be a new file. An existing file is replaced, because the stream
        ' below opens with FileMode.Create.
        SaveFileDialog1.CheckFileExists = False

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The order here is the file format: index 0 is mConfig2 and index 10 is mConfigName.
            ' Any change to this order needs the same change to the Parsed indexes in OpenConfig,
            ' or values load into the wrong fields or fail to convert.
            output = CStr(mConfig2) & vbTab
            output &= mConfig3.ToString & vbTab
            output &= mConfig3Text & vbTab
            ' Boolean.ToString writes "True" or "False", which CBool reads back in OpenConfig.
            output &= mConfig3_Low.ToString & vbTab
            output &= mConfig4.ToString & vbTab
            output &= mConfig4_Low.ToString & vbTab
            output &= mConfig4Text & vbTab
            ' Doubles are written with the current culture's decimal separator, and CDbl in
            ' OpenConfig parses with the current culture. A file therefore reads back as written
            ' on machines that use the same separator.
            output &= mConfig5Len.ToString & vbTab
            output &= mConfig5Width.ToString & vbTab
            output &= mConfig5Ceiling.ToString & vbTab
            ' Every field ends with a tab, including this last one. Splitting a saved file on tabs
            ' gives twelve parts: indexes 0 to 10 hold the fields and index 11 is empty.
            output &= mConfigName.ToString & vbTab '8

            filestream = New System.IO.FileStream(SaveFileDialog1.FileName, IO.FileMode.Create)

            enc = New System.Text.ASCIIEncoding
            ' ASCIIEncoding gives one byte per character, so a buffer of output.Length bytes holds
            ' the whole line. Characters outside ASCII are stored as '?'.
            ReDim data(output.Length - 1)

            enc.GetBytes(output, 0, output.Length, data, 0)

            filestream.Write(data, 0, data.Length)
            ' Closing flushes the written bytes to the file and releases the handle, so the file
            ' can be opened again at once.
            filestream.Close()

        End If

    End Sub


    ''' <summary>
    ''' Returns True when a file was chosen and read, and False when the dialog is cancelled or the
    ''' file cannot be read. Fields are set directly, bypassing the property setters. So Config2's
    ''' clearing of Config3 or Config4 and the pairing of the two _Low flags are not applied, and
    ''' the two flags can load with different values.
    ''' </summary>
    Public Function OpenConfig() As Boolean
        ' Default result. Only a chosen file whose fields all convert leaves it True at the end.
        OpenConfig = False
        Dim bytedata() As Byte
        Dim enc As New System.Text.ASCIIEncoding

        Dim filestream As System.IO.FileStream

        ' A new dialog on each call, so it does not start from the previously chosen file.
        OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog

        OpenFileDialog1.Filter = "Ceiling Speaker Configurator Files (*.csc)|*.csc"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Set before any parsing. The Catch below sets it back to False when a field is
            ' missing or does not convert.
            OpenConfig = True

            ' FileMode.Open needs the file to exist. The open dialog checks for existence by
            ' default before it returns OK.
            filestream = New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            ' Reads the whole file into one buffer. An empty file gives an empty array and a
            ' single empty field after Split, and the first CInt then throws into the Catch.
            ReDim bytedata(CInt(filestream.Length - 1))

            filestream.Read(bytedata, 0, CInt(filestream.Length))
            filestream.Close()
            Dim DataStr As String
            ' Bytes above 127 decode as '?', the same way SaveConfig encoded characters outside
            ' ASCII.
            DataStr = enc.GetString(bytedata)

            Dim Parsed() As String
            ' Split never returns Nothing. Text with no tab gives a one-element array, so reading
            ' Parsed(1) raises an index error that the Catch below handles.
            Parsed = Split(DataStr, vbTab)

            Try
                DataStr = CStr(mConfig2) & vbTab
                DataStr &= mConfig3.ToString & vbTab
                DataStr &= mConfig3Text & vbTab
                DataStr &= mConfig3_Low.ToString & vbTab
                DataStr &= mConfig4.ToString & vbTab
                DataStr &= mConfig4_Low.ToString & vbTab
                DataStr &= mConfig4Text & vbTab
                DataStr &= mConfig5Len.ToString & vbTab
                DataStr &= mConfig5Width.ToString & vbTab
                DataStr &= mConfig5Ceiling.ToString & vbTab
                DataStr &= mConfigName.ToString & vbTab '8
                ' Indexes must match the write order in SaveConfig. If the file has fewer than 11
                ' fields, or a value does not convert, a message is shown and False returned.
                mConfig2 = CInt(Parsed(0))
                mConfig3 = CInt(Parsed(1))
                mConfig3Text = Parsed(2)
                ' CBool accepts "True" or "False" in any letter case, and also numeric text such
                ' as "0". Any other text throws into the Catch.
                mConfig3_Low = CBool(Parsed(3))
                mConfig4 = CInt(Parsed(4))
                mConfig4_Low = CBool(Parsed(5))
                mConfig4Text = Parsed(6)
                ' CDbl parses with the current culture, so "12.5" may not read back as 12.5 where
                ' the decimal separator is a comma.
                mConfig5Len = CDbl(Parsed(7))
                mConfig5Width = CDbl(Parsed(8))
                mConfig5Ceiling = CDbl(Parsed(9))
                ' The name is taken exactly as written. Only the trailing tab separates it from
                ' the empty twelfth part.
                mConfigName = Parsed(10)
            Catch ex As Exception
                ' Fields assigned before the failing conversion keep their new values. For
                ' example, a failure at index 4 leaves mConfig2, mConfig3, mConfig3Text and
                ' mConfig3_Low already replaced from the file.
                OpenConfig = False
                MsgBox("Error opening configuration, please verify that the file is a saved configuration")
            Finally

            End Try


            DataStr = Nothing
            Parsed = Nothing
            filestream = Nothing
            bytedata = Nothing
            enc = Nothing
            Return OpenConfig
        Else
            OpenConfig = False
        End If

    End Function

    ''' <summary>
    ''' Builds a new list of catalogue rows that match the requested dB, the configured ceiling
    ''' height and the impedance choice. Each copied row carries a speaker count for the room, and
    ''' the list is sorted by that count in ascending order. The room area is the product of two
    ''' Integers and must fit in an Integer.
    ''' </summary>
    Public Function GetResults(ByVal dB As Integer, ByVal RoomWidth As Integer, ByVal RoomLength As Integer) As ClsSpeakerModel
        mResultsRefreshed = False
        ' Room area in the same square units as each row's coverage: a room 20 by 30 gives 600.
        Dim RoomSqFt As Integer = CInt(RoomWidth * RoomLength)
        Dim CHeightHigher As Integer
        Dim CHeightLower As Integer
        Dim CeilingHeightLow As Integer
        Dim CeilingHeightHigh As Integer

        Dim CurSpeaker As ClsSpeaker

        ' Always True here, because the flag was cleared just above.
        If Not mResultsRefreshed Then
            ' A new list on each call, so a list returned by an earlier call keeps its rows when
            ' later calls run.
            mSpeakerResults = New ClsSpeakerModel("Results", "Results")

            ' For Each takes a fresh enumerator from GetEnumerator, so every call walks the whole
            ' catalogue; Reset rewinds only the list's own position.
            mControl.Reset()

            For Each CurSpeaker In mControl


                ' The row's height is read through the property, which converts it to metres when
                ' Units is "metric". It is then widened to its whole-number floor and ceiling. For
                ' example, 10 ft reads as 3.05 m in metric mode, which gives 3 and 4.
                CHeightLower = CInt(Math.Floor(CurSpeaker.CeilingHeight))
                CHeightHigher = CInt(Math.Ceiling(CurSpeaker.CeilingHeight))

                ' The configured ceiling is widened the same way, and a row passes only when its
                ' whole-number range lies inside this one. With mConfig5Ceiling at 3.2 the range
                ' is 3 to 4, so a 3.05 m row passes. With 3.0 the range is 3 to 3, so that row
                ' does not pass.
                CeilingHeightLow = CInt(Math.Floor(mConfig5Ceiling))
                CeilingHeightHigh = CInt(Math.Ceiling(mConfig5Ceiling))


                ' Or evaluates both sides, and either flag being True selects the low-impedance
                ' rows.
                If mConfig3_Low Or mConfig4_Low Then
                    If CHeightLower >= CeilingHeightLow And CHeightHigher <= CeilingHeightHigh Then

                        ' Both bounds are inclusive. A request of 100 with the default tolerances
                        ' of 0 and 2 accepts rows of 100, 101 and 102 dB.
                        If CurSpeaker.dB >= mLowTol + dB And CurSpeaker.dB <= mHighTol + dB Then

                            If CurSpeaker.LowImp = True Then

                                ' The height is stored back in whole feet, because AddSpeaker
                                ' takes an Integer in feet: in metric mode 3.05 / 0.305 gives 10.
                                ' TotalSpeakers is the room area divided by one speaker's
                                ' coverage, rounded by CInt to the nearest whole number, with ties
                                ' going to the even number. So 600 / 180 = 3.33 gives 3, and 450 /
                                ' 180 = 2.5 gives 2. The multiplier is always passed as 1, not the
                                ' catalogue row's own value.
                                mSpeakerResults.AddSpeaker(CurSpeaker.Model, CurSpeaker.LowImp, CInt(CurSpeaker.CeilingHeight / If(Units = "metric", 0.305, 1)), CurSpeaker.Tap, CurSpeaker.dB, CInt(CurSpeaker.SqFt), CInt(RoomSqFt / CurSpeaker.SqFt), CInt(CurSpeaker.SubWooferRatio), 1)

                            End If

                        End If
                    Else
                    End If
                Else
                    ' Same ceiling and dB tests as the low-impedance branch, but only rows with
                    ' LowImp False are kept.
                    If CHeightLower >= CeilingHeightLow And CHeightHigher <= CeilingHeightHigh Then

                        If CurSpeaker.dB >= mLowTol + dB And CurSpeaker.dB <= mHighTol + dB Then


                            If CurSpeaker.LowImp = False Then

                                mSpeakerResults.AddSpeaker(CurSpeaker.Model, CurSpeaker.LowImp, CInt(CurSpeaker.CeilingHeight / If(Units = "metric", 0.305, 1)), CurSpeaker.Tap, CurSpeaker.dB, CInt(CurSpeaker.SqFt), CInt(RoomSqFt / CurSpeaker.SqFt), CInt(CurSpeaker.SubWooferRatio), 1)

                            End If

                        End If
                    End If
                End If

            Next

            ' Sorts by TotalSpeakers in ascending order through ClsSpeaker.CompareTo. Array.Sort
            ' is not stable, so rows with equal counts can come out in any order relative to each
            ' other.
            mSpeakerResults.Sort()
            mResultsRefreshed = True
        End If

        ' Returns the list object itself, so the caller and mSpeakerResults share it.
        Return mSpeakerResults

    End Function

    ''' <summary>
    ''' Fills the catalogue in a fixed order, and that order is the scan order in GetResults. Each
    ''' row is one model at one whole-number ceiling height in feet, with one tap or impedance
    ''' setting. Within a group, dB falls and coverage per speaker grows as the ceiling rises.
    ''' </summary>
    Public Sub New()
        'Create the list object
        mControl = New ClsSpeakerModel("Control26C/CT", "High/Medium sound level and High Ceilings")


        ' Arguments are, in order: model, low-impedance flag, ceiling height in feet, tap text,
        ' dB, coverage per speaker, total speakers and sub-woofer ratio. Total speakers is 0 here,
        ' and GetResults computes it when it copies a row. CInt turns the quoted dB into an
        ' Integer.
        mControl.AddSpeaker("Control 26C", True, 8, "16 ohm", CInt("102"), 100, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 9, "16 ohm", CInt("100"), 140, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 10, "16 ohm", CInt("99"), 180, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 11, "16 ohm", CInt("97"), 230, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 12, "16 ohm", CInt("96"), 280, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 13, "16 ohm", CInt("95"), 330, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 14, "16 ohm", CInt("94"), 390, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 15, "16 ohm", CInt("93"), 450, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 16, "16 ohm", CInt("92"), 510, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 17, "16 ohm", CInt("92"), 580, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 18, "16 ohm", CInt("91"), 650, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 19, "16 ohm", CInt("91"), 720, 0, 3)
        mControl.AddSpeaker("Control 26C", True, 20, "16 ohm", CInt("90"), 800, 0, 3)

        ' Rows with the low-impedance flag False are the ones GetResults offers when both _Low
        ' flags are False. Each following tap group repeats heights 8 to 20 with a lower dB at
        ' every height than the tap above it.
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 8, "60W tap", CInt("101"), 100, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 9, "60W tap", CInt("99"), 140, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 10, "60W tap", CInt("98"), 180, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 11, "60W tap", CInt("96"), 230, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 12, "60W tap", CInt("95"), 280, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 13, "60W tap", CInt("94"), 330, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 14, "60W tap", CInt("93"), 390, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 15, "60W tap", CInt("92"), 450, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 16, "60W tap", CInt("92"), 510, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 17, "60W tap", CInt("91"), 580, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 18, "60W tap", CInt("90"), 650, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 19, "60W tap", CInt("90"), 720, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 20, "60W tap", CInt("89"), 800, 0, 2)

        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 8, "30W tap", CInt("98"), 100, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 9, "30W tap", CInt("96"), 140, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 10, "30W tap", CInt("95"), 180, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 11, "30W tap", CInt("93"), 230, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 12, "30W tap", CInt("92"), 280, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 13, "30W tap", CInt("91"), 330, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 14, "30W tap", CInt("90"), 390, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 15, "30W tap", CInt("89"), 450, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 16, "30W tap", CInt("89"), 510, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 17, "30W tap", CInt("88"), 580, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 18, "30W tap", CInt("87"), 650, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 19, "30W tap", CInt("87"), 720, 0, 2)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 20, "30W tap", CInt("86"), 800, 0, 2)

        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 8, "15W tap", CInt("95"), 100, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 9, "15W tap", CInt("93"), 140, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 10, "15W tap", CInt("92"), 180, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 11, "15W tap", CInt("90"), 230, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 12, "15W tap", CInt("89"), 280, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 13, "15W tap", CInt("88"), 330, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 14, "15W tap", CInt("87"), 390, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 15, "15W tap", CInt("86"), 450, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 16, "15W tap", CInt("85"), 510, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 17, "15W tap", CInt("85"), 580, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 18, "15W tap", CInt("84"), 650, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 19, "15W tap", CInt("84"), 720, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 20, "15W tap", CInt("83"), 800, 0, 4)

        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 8, "7.5W x tap (available for 70V systems only)", CInt("92"), 100, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 9, "7.5W x tap (available for 70V systems only)", CInt("90"), 140, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 10, "7.5W x tap (available for 70V systems only)", CInt("89"), 180, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 11, "7.5W x tap (available for 70V systems only)", CInt("87"), 230, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 12, "7.5W x tap (available for 70V systems only)", CInt("86"), 280, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 13, "7.5W x tap (available for 70V systems only)", CInt("85"), 330, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 14, "7.5W x tap (available for 70V systems only)", CInt("84"), 390, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 15, "7.5W x tap (available for 70V systems only)", CInt("83"), 450, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 16, "7.5W x tap (available for 70V systems only)", CInt("82"), 510, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 17, "7.5W x tap (available for 70V systems only)", CInt("82"), 580, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 18, "7.5W x tap (available for 70V systems only)", CInt("81"), 650, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 19, "7.5W x tap (available for 70V systems only)", CInt("81"), 720, 0, 4)
        mControl.AddSpeaker("Control 26CT(for 70V systems)", False, 20, "7.5W x tap (available for 70V systems only)", CInt("80"), 800, 0, 4)

        ' This group and the next several stop at 15 ft. A configured ceiling of 16 gives the
        ' range 16 to 16, so none of their rows match it.
        mControl.AddSpeaker("Control 24C", True, 8, "16 ohm", CInt("96"), 130, 0, 5)
        mControl.AddSpeaker("Control 24C", True, 9, "16 ohm", CInt("94"), 180, 0, 5)
        mControl.AddSpeaker("Control 24C", True, 10, "16 ohm", CInt("93"), 230, 0, 5)
        mControl.AddSpeaker("Control 24C", True, 11, "16 ohm", CInt("91"), 280, 0, 5)
        mControl.AddSpeaker("Control 24C", True, 12, "16 ohm", CInt("90"), 330, 0, 5)
        mControl.AddSpeaker("Control 24C", True, 13, "16 ohm", CInt("89"), 390, 0, 5)
        mControl.AddSpeaker("Control 24C", True, 14, "16 ohm", CInt("88"), 450, 0, 5)
        mControl.AddSpeaker("Control 24C", True, 15, "16 ohm", CInt("88"), 510, 0, 5)

        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 8, "30W tap", CInt("95"), 130, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 9, "30W tap", CInt("93"), 180, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 10, "30W tap", CInt("92"), 230, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 11, "30W tap", CInt("90"), 280, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 12, "30W tap", CInt("89"), 330, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 13, "30W tap", CInt("88"), 390, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 14, "30W tap", CInt("87"), 450, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 15, "30W tap", CInt("86"), 510, 0, 5)

        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 8, "15W tap", CInt("92"), 130, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 9, "15W tap", CInt("90"), 180, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 10, "15W tap", CInt("89"), 230, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 11, "15W tap", CInt("87"), 280, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 12, "15W tap", CInt("86"), 330, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 13, "15W tap", CInt("85"), 390, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 14, "15W tap", CInt("84"), 450, 0, 5)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 15, "15W tap", CInt("83"), 510, 0, 5)

        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 8, "7.5W tap", CInt("89"), 130, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 9, "7.5W tap", CInt("87"), 180, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 10, "7.5W tap", CInt("86"), 230, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 11, "7.5W tap", CInt("84"), 280, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 12, "7.5W tap", CInt("83"), 330, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 13, "7.5W tap", CInt("82"), 390, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 14, "7.5W tap", CInt("81"), 450, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 15, "7.5W tap", CInt("80"), 510, 0, 8)

        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 8, "3.7W x tap (available for 70V systems only)", CInt("86"), 130, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 9, "3.7W x tap (available for 70V systems only)", CInt("84"), 180, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 10, "3.7W x tap (available for 70V systems only)", CInt("82"), 230, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 11, "3.7W x tap (available for 70V systems only)", CInt("81"), 280, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 12, "3.7W x tap (available for 70V systems only)", CInt("80"), 330, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 13, "3.7W x tap (available for 70V systems only)", CInt("79"), 390, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 14, "3.7W x tap (available for 70V systems only)", CInt("78"), 450, 0, 8)
        mControl.AddSpeaker("Control 24CT(for 70V systems)", False, 15, "3.7W x tap (available for 70V systems only)", CInt("77"), 510, 0, 8)

        ' Heights stop at 13 ft in this group and the ones after it. Coverage per speaker at each
        ' height is larger than in the groups above: 200 at 8 ft against 130 or 100.
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 8, "25W tap", CInt("93"), 200, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 9, "25W tap", CInt("91"), 280, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 10, "25W tap", CInt("90"), 360, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 11, "25W tap", CInt("88"), 440, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 12, "25W tap", CInt("87"), 530, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 13, "25W tap", CInt("86"), 620, 0, 6)

        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 8, "12W tap", CInt("90"), 200, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 9, "12W tap", CInt("88"), 280, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 10, "12W tap", CInt("87"), 360, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 11, "12W tap", CInt("85"), 440, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 12, "12W tap", CInt("84"), 530, 0, 6)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 13, "12W tap", CInt("83"), 620, 0, 6)

        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 8, "6W x tap (available for 70V systems only)", CInt("87"), 200, 0, 9)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 9, "6W x tap (available for 70V systems only)", CInt("85"), 280, 0, 9)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 10, "6W x tap (available for 70V systems only)", CInt("84"), 360, 0, 9)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 11, "6W x tap (available for 70V systems only)", CInt("82"), 440, 0, 9)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 12, "6W x tap (available for 70V systems only)", CInt("81"), 530, 0, 9)
        mControl.AddSpeaker("Control 24CT MicroPlus(for 70V systems)", False, 13, "6W x tap (available for 70V systems only)", CInt("80"), 620, 0, 9)

        mControl.AddSpeaker("Control 24C Micro", True, 8, "8 ohm", CInt("92"), 200, 0, 8)
        mControl.AddSpeaker("Control 24C Micro", True, 9, "8 ohm", CInt("90"), 280, 0, 8)
        mControl.AddSpeaker("Control 24C Micro", True, 10, "8 ohm", CInt("89"), 360, 0, 8)
        mControl.AddSpeaker("Control 24C Micro", True, 11, "8 ohm", CInt("87"), 440, 0, 8)
        mControl.AddSpeaker("Control 24C Micro", True, 12, "8 ohm", CInt("86"), 530, 0, 8)
        mControl.AddSpeaker("Control 24C Micro", True, 13, "8 ohm", CInt("85"), 620, 0, 8)

        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 8, "8W tap", CInt("89"), 200, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 9, "8W tap", CInt("87"), 280, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 10, "8W tap", CInt("86"), 360, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 11, "8W tap", CInt("84"), 440, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 12, "8W tap", CInt("83"), 530, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 13, "8W tap", CInt("82"), 620, 0, 8)

        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 8, "4W tap", CInt("86"), 200, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 9, "4W tap", CInt("84"), 280, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 10, "4W tap", CInt("83"), 360, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 11, "4W tap", CInt("81"), 440, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 12, "4W tap", CInt("80"), 530, 0, 8)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 13, "4W tap", CInt("79"), 620, 0, 8)


        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 8, "2W tap", CInt("83"), 200, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 9, "2W tap", CInt("81"), 280, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 10, "2W tap", CInt("80"), 360, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 11, "2W tap", CInt("78"), 440, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 12, "2W tap", CInt("77"), 530, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 13, "2W tap", CInt("76"), 620, 0, 10)

        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 8, "1W x tap (available for 70V systems only)", CInt("80"), 200, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 9, "1W x tap (available for 70V systems only)", CInt("78"), 280, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 10, "1W x tap (available for 70V systems only)", CInt("77"), 360, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 11, "1W x tap (available for 70V systems only)", CInt("75"), 440, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 12, "1W x tap (available for 70V systems only)", CInt("74"), 530, 0, 10)
        mControl.AddSpeaker("Control 24CT Micro(for 70V systems)", False, 13, "1W x tap (available for 70V systems only)", CInt("73"), 620, 0, 10)


        ' These rows pass dB as a plain number, and a ninth argument of 2 as the sub-woofer ratio
        ' multiplier. GetResults passes 1 instead when it copies a matching row.
        mControl.AddSpeaker("Control 322C", True, 8, "8 ohm", 115, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 9, "8 ohm", 113, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 10, "8 ohm", 112, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 11, "8 ohm", 110, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 12, "8 ohm", 109, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 13, "8 ohm", 108, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 14, "8 ohm", 107, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 15, "8 ohm", 107, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 16, "8 ohm", 106, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 17, "8 ohm", 105, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 18, "8 ohm", 104, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 19, "8 ohm", 104, 100, 0, 1, 2)
        mControl.AddSpeaker("Control 322C", True, 20, "8 ohm", 103, 100, 0, 1, 2)

        ' Coverage is 100 at every height in this group and the following ones. TotalSpeakers in
        ' GetResults is therefore the room area divided by 100 at any ceiling, so an area of 600
        ' gives 6.
        mControl.AddSpeaker("Control 322CT", False, 8, "100W tap", 109, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 9, "100W tap", 107, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 10, "100W tap", 106, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 11, "100W tap", 104, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 12, "100W tap", 103, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 13, "100W tap", 102, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 14, "100W tap", 101, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 15, "100W tap", 100, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 16, "100W tap", 100, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 17, "100W tap", 99, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 18, "100W tap", 98, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 19, "100W tap", 98, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 20, "100W tap", 97, 100, 0, 3)


        mControl.AddSpeaker("Control 322CT", False, 8, "50W tap", 106, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 9, "50W tap", 104, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 10, "50W tap", 103, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 11, "50W tap", 101, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 12, "50W tap", 100, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 13, "50W tap", 99, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 14, "50W tap", 98, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 15, "50W tap", 97, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 16, "50W tap", 97, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 17, "50W tap", 96, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 18, "50W tap", 95, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 19, "50W tap", 95, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 20, "50W tap", 94, 100, 0, 3)


        mControl.AddSpeaker("Control 322CT", False, 8, "25W tap", 103, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 9, "25W tap", 101, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 10, "25W tap", 100, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 11, "25W tap", 98, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 12, "25W tap", 97, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 13, "25W tap", 96, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 14, "25W tap", 95, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 15, "25W tap", 94, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 16, "25W tap", 94, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 17, "25W tap", 93, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 18, "25W tap", 92, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 19, "25W tap", 92, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 20, "25W tap", 91, 100, 0, 3)

        mControl.AddSpeaker("Control 322CT", False, 8, "12.5W x tap (available for 70V systems only)", 100, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 9, "12.5W x tap (available for 70V systems only)", 98, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 10, "12.5W x tap (available for 70V systems only)", 97, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 11, "12.5W x tap (available for 70V systems only)", 95, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 12, "12.5W x tap (available for 70V systems only)", 94, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 13, "12.5W x tap (available for 70V systems only)", 93, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 14, "12.5W x tap (available for 70V systems only)", 92, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 15, "12.5W x tap (available for 70V systems only)", 91, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 16, "12.5W x tap (available for 70V systems only)", 91, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 17, "12.5W x tap (available for 70V systems only))", 90, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 18, "12.5W x tap (available for 70V systems only))", 89, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 19, "12.5W x tap (available for 70V systems only)", 89, 100, 0, 3)
        mControl.AddSpeaker("Control 322CT", False, 20, "12.5W x tap (available for 70V systems only)", 88, 100, 0, 3)


        ' From here the groups use the eight-argument form, so the multiplier takes its default of
        ' 1.
        mControl.AddSpeaker("Control 321C", True, 8, "8 ohm", 112, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 9, "8 ohm", 110, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 10, "8 ohm", 109, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 11, "8 ohm", 107, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 12, "8 ohm", 106, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 13, "8 ohm", 105, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 14, "8 ohm", 104, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 15, "8 ohm", 103, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 16, "8 ohm", 103, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 17, "8 ohm", 102, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 18, "8 ohm", 101, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 19, "8 ohm", 101, 100, 0, 1)
        mControl.AddSpeaker("Control 321C", True, 20, "8 ohm", 100, 100, 0, 1)

        mControl.AddSpeaker("Control 321CT", False, 8, "60W tap", 106, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 9, "60W tap", 104, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 10, "60W tap", 103, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 11, "60W tap", 101, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 12, "60W tap", 100, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 13, "60W tap", 99, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 14, "60W tap", 98, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 15, "60W tap", 97, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 16, "60W tap", 97, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 17, "60W tap", 96, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 18, "60W tap", 95, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 19, "60W tap", 95, 100, 0, 4)
        mControl.AddSpeaker("Control 321CT", False, 20, "60W tap", 94, 100, 0, 4)


        mControl.AddSpeaker("Control 321CT", False, 8, "30W tap", 103, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 9, "30W tap", 101, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 10, "30W tap", 100, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 11, "30W tap", 98, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 12, "30W tap", 97, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 13, "30W tap", 96, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 14, "30W tap", 95, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 15, "30W tap", 94, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 16, "30W tap", 94, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 17, "30W tap", 93, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 18, "30W tap", 92, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 19, "30W tap", 92, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 20, "30W tap", 91, 100, 0, 8)

        mControl.AddSpeaker("Control 321CT", False, 8, "15W tap", 100, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 9, "15W tap", 98, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 10, "15W tap", 97, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 11, "15W tap", 95, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 12, "15W tap", 94, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 13, "15W tap", 93, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 14, "15W tap", 92, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 15, "15W tap", 91, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 16, "15W tap", 90, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 17, "15W tap", 90, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 18, "15W tap", 89, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 19, "15W tap", 89, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 20, "15W tap", 88, 100, 0, 8)

        mControl.AddSpeaker("Control 321CT", False, 8, "7.5W x tap (available for 70V systems only)", 97, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 9, "7.5W x tap (available for 70V systems only)", 95, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 10, "7.5W x tap (available for 70V systems only)", 94, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 11, "7.5W x tap (available for 70V systems only)", 92, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 12, "7.5W x tap (available for 70V systems only)", 91, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 13, "7.5W x tap (available for 70V systems only)", 90, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 14, "7.5W x tap (available for 70V systems only)", 89, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 15, "7.5W x tap (available for 70V systems only)", 88, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 16, "7.5W x tap (available for 70V systems only)", 87, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 17, "7.5W x tap (available for 70V systems only)", 87, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 18, "7.5W tx tap (available for 70V systems only)", 86, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 19, "7.5W x tap (available for 70V systems only)", 86, 100, 0, 8)
        mControl.AddSpeaker("Control 321CT", False, 20, "7.5W x tap (available for 70V systems only)", 85, 100, 0, 8)

        mControl.AddSpeaker("Control 328C", True, 8, "8 ohm", 111, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 9, "8 ohm", 109, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 10, "8 ohm", 108, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 11, "8 ohm", 106, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 12, "8 ohm", 105, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 13, "8 ohm", 104, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 14, "8 ohm", 103, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 15, "8 ohm", 102, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 16, "8 ohm", 102, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 17, "8 ohm", 101, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 18, "8 ohm", 100, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 19, "8 ohm", 100, 100, 0, 1)
        mControl.AddSpeaker("Control 328C", True, 20, "8 ohm", 99, 100, 0, 1)

        mControl.AddSpeaker("Control 328CT", False, 8, "60W tap", 105, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 9, "60W tap", 103, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 10, "60W tap", 102, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 11, "60W tap", 100, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 12, "60W tap", 99, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 13, "60W tap", 98, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 14, "60W tap", 97, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 15, "60W tap", 96, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 16, "60W tap", 96, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 17, "60W tap", 95, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 18, "60W tap", 94, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 19, "60W tap", 94, 100, 0, 4)
        mControl.AddSpeaker("Control 328CT", False, 20, "60W tap", 93, 100, 0, 4)


        mControl.AddSpeaker("Control 328CT", False, 8, "30W tap", 102, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 9, "30W tap", 100, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 10, "30W tap", 99, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 11, "30W tap", 97, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 12, "30W tap", 96, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 13, "30W tap", 95, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 14, "30W tap", 94, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 15, "30W tap", 93, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 16, "30W tap", 93, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 17, "30W tap", 92, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 18, "30W tap", 91, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 19, "30W tap", 91, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 20, "30W tap", 90, 100, 0, 8)


        mControl.AddSpeaker("Control 328CT", False, 8, "15W tap", 99, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 9, "15W tap", 97, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 10, "15W tap", 96, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 11, "15W tap", 94, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 12, "15W tap", 93, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 13, "15W tap", 92, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 14, "15W tap", 91, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 15, "15W tap", 90, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 16, "15W tap", 89, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 17, "15W tap", 89, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 18, "15W tap", 88, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 19, "15W tap", 88, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 20, "15W tap", 87, 100, 0, 8)


        mControl.AddSpeaker("Control 328CT", False, 8, "7.5W x tap (available for 70V systems only)", 96, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 9, "7.5W x tap (available for 70V systems only)", 94, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 10, "7.5W x tap (available for 70V systems only)", 93, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 11, "7.5W x tap (available for 70V systems only)", 91, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 12, "7.5W x tap (available for 70V systems only)", 90, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 13, "7.5W x tap (available for 70V systems only)", 89, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 14, "7.5W x tap (available for 70V systems only)", 88, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 15, "7.5W x tap (available for 70V systems only)", 87, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 16, "7.5W x tap (available for 70V systems only)", 86, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 17, "7.5W x tap (available for 70V systems only)", 86, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 18, "7.5W x tap (available for 70V systems only)", 85, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 19, "7.5W x tap (available for 70V systems only)", 85, 100, 0, 8)
        mControl.AddSpeaker("Control 328CT", False, 20, "7.5W x tap (available for 70V systems only)", 84, 100, 0, 8)

        ' mSpeakerResults stays Nothing until the first GetResults call builds it.
        mResultsRefreshed = False
    End Sub

    ''' <summary>
    ''' Replaces the selection with a new empty list. A list obtained earlier through
    ''' SelectedSpeakers keeps its own contents.
    ''' </summary>
    Public Sub ClearSelectedSpeakers()
        mSelectedSpeakers = New ClsSpeakerModel("Selected", "")
    End Sub

    ''' <summary>
    ''' Get and Set pass the list object itself with no copy, so changes made through either
    ''' reference are seen by both.
    ''' </summary>
    Public Property SelectedSpeakers() As ClsSpeakerModel
        Get
            Return mSelectedSpeakers
        End Get
        Set(ByVal Value As ClsSpeakerModel)
            mSelectedSpeakers = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting the name leaves the refresh flag alone, since GetResults never reads the name.
    ''' </summary>
    Public Property ConfigName() As String

        Get
            Return mConfigName
        End Get
        Set(ByVal Value As String)
            mConfigName = Value
        End Set
    End Property

    ''' <summary>
    ''' The refresh flag is cleared only when the value differs. Setting 0 clears mConfig4 and
    ''' setting 1 clears mConfig3, even when the value is unchanged, and any other value clears
    ''' neither. Those writes go straight to the fields, so they do not touch the refresh flag
    ''' themselves.
    ''' </summary>
    Public Property Config2() As Integer

        Get
            Return mConfig2
        End Get
        Set(ByVal Value As Integer)
            If mConfig2 <> Value Then
                mResultsRefreshed = False
            End If
            mConfig2 = Value

            Select Case mConfig2
                Case 0
                    mConfig4 = 0
                Case 1
                    mConfig3 = 0
            End Select

        End Set
    End Property

    Public Property Config3() As Integer

        Get
            Return mConfig3
        End Get
        Set(ByVal Value As Integer)
            ' This setter and those after it follow one pattern: mark results stale only on a real
            ' change, then store the value.
            If mConfig3 <> Value Then
                mResultsRefreshed = False
            End If
            mConfig3 = Value
        End Set
    End Property

    Public Property Config3text() As String

        Get
            Return mConfig3Text
        End Get
        Set(ByVal Value As String)
            If mConfig3Text <> Value Then
                mResultsRefreshed = False
            End If
            mConfig3Text = Value
        End Set
    End Property

    Public Property Config4text() As String

        Get
            Return mConfig4Text
        End Get
        Set(ByVal Value As String)
            If mConfig4Text <> Value Then
                mResultsRefreshed = False
            End If
            mConfig4Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Writes both low flags, so they stay equal after any set through either property. The refresh
    ''' test looks only at mConfig4_Low, which the pairing keeps equal to mConfig3_Low.
    ''' </summary>
    Public Property Config4_Low() As Boolean

        Get
            Return mConfig4_Low
        End Get
        Set(ByVal Value As Boolean)
            If mConfig4_Low <> Value Then
                mResultsRefreshed = False
            End If
            mConfig4_Low = Value
            mConfig3_Low = Value
        End Set
    End Property

    ''' <summary>
    ''' Mirror of Config4_Low: setting either property sets both fields to the same value.
    ''' </summary>
    Public Property Config3_Low() As Boolean

        Get
            Return mConfig3_Low
        End Get
        Set(ByVal Value As Boolean)
            If mConfig3_Low <> Value Then
                mResultsRefreshed = False
            End If
            mConfig3_Low = Value
            mConfig4_Low = Value
        End Set
    End Property

    Public Property Config4() As Integer

        Get
            Return mConfig4
        End Get
        Set(ByVal Value As Integer)
            If mConfig4 <> Value Then
                mResultsRefreshed = False
            End If
            mConfig4 = Value
        End Set
    End Property

    ''' <summary>
    ''' The Double comparison is exact. Setting 12.5 again leaves the flag as it is, while 12.50001
    ''' clears it.
    ''' </summary>
    Public Property Config5Len() As Double

        Get
            Return mConfig5Len
        End Get
        Set(ByVal Value As Double)
            If mConfig5Len <> Value Then
                mResultsRefreshed = False
            End If
            mConfig5Len = Value
        End Set
    End Property

    Public Property Config5Width() As Double

        Get
            Return mConfig5Width
        End Get
        Set(ByVal Value As Double)
            If mConfig5Width <> Value Then
                mResultsRefreshed = False
            End If
            mConfig5Width = Value
        End Set
    End Property

    ''' <summary>
    ''' Both 12.2 and 12.8 clear the flag when set, yet GetResults rounds each to the range 12 to
    ''' 13, so they give the same rows.
    ''' </summary>
    Public Property Config5Ceiling() As Double

        Get
            Return mConfig5Ceiling
        End Get
        Set(ByVal Value As Double)
            If mConfig5Ceiling <> Value Then
                mResultsRefreshed = False
            End If
            mConfig5Ceiling = Value
        End Set
    End Property


#Region "Classes"

    ''' <summary>
    ''' Not to be instantiated directly
    ''' This class is a speaker and all its properties
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ClsSpeaker
        Implements IComparable

        Private mModel As String
        Private mLowImp As Boolean = False
        ''' <summary>
        ''' Stored in feet, exactly as passed to the constructor. The property converts it to metres
        ''' on read in metric mode.
        ''' </summary>
        Private mCeilingHeight As Double
        Private mTap As String
        Private mdB As Integer
        ''' <summary>
        ''' Area that one speaker covers, in the same units as the room area in GetResults. It must
        ''' not be 0 there, because the room area is divided by it.
        ''' </summary>
        Private mSqFt As Double
        ''' <summary>
        ''' Filled with the room's speaker count when GetResults copies a row. It is the only sort
        ''' key in CompareTo.
        ''' </summary>
        Private mTotalSpeakers As Integer
        ''' <summary>
        ''' Held as an Integer but exposed by its property as a String.
        ''' </summary>
        Private mSubWooferRatio As Integer
        Private mSubWooferRationMultiplier As Integer
        ''' <summary>
        ''' Rows made through AddSpeaker always hold 0 here, because AddSpeaker passes 0 for it.
        ''' </summary>
        Private mTotalVariance As Integer
        Private mSortRemove As Boolean = False 'Use to indicate if this speaker is to be sorted, removed, deemed invalid for use

        ''' <summary>
        ''' Constructor for ClsSpeaker
        ''' </summary>
        ''' <param name="Model">Model Name as string I.E. "Control 26C"</param>
        ''' <param name="LowImp">True if low imp False if high imp</param>
        ''' <param name="CeilingHeight">Whole number I.E. 16</param>
        ''' <param name="Tap">String describing current tap I.E. "30W tap"</param>
        ''' <param name="dB">Whole number sound level I.E. 90</param>
        ''' <param name="SqFt">Square Footage how much one speaker will cover I.E. "10 sqft"</param>
        ''' <param name="TotalSpeakers">Needed to order "40 Speakers"</param>
        ''' <param name="SubWoofRatio">Needed for subwooffer "40 Speakers"</param>
        ''' <param name="TotalVariance">Actual computed variance to ideal degrees bel</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal Model As String, ByVal LowImp As Boolean, ByVal CeilingHeight As Integer, ByVal Tap As String, ByVal dB As Integer, ByVal SqFt As Integer, Optional ByVal TotalSpeakers As Integer = 0, Optional ByVal SubWoofRatio As Integer = 0, Optional ByVal SubWooferRationMultiplier As Integer = 1, Optional ByVal TotalVariance As Integer = 0)
            mModel = Model
            mLowImp = LowImp
            ' The Integer parameter widens to Double, so rows made here hold whole feet.
            ' Fractional heights can come in only through the property setter.
            mCeilingHeight = CeilingHeight
            mTap = Tap
            mdB = dB
            mSqFt = SqFt
            mTotalSpeakers = TotalSpeakers
            mSubWooferRatio = SubWoofRatio
            mSubWooferRationMultiplier = SubWooferRationMultiplier
            mTotalVariance = TotalVariance
            mSortRemove = False

        End Sub

        ''' <summary>
        ''' Exposes the stored Boolean as "True" or "False". Setting text that CBool cannot read
        ''' throws InvalidCastException.
        ''' </summary>
        Public Property SortRemove() As String
            Get
                Return CStr(mSortRemove)
            End Get
            Set(ByVal Value As String)
                mSortRemove = CBool(Value)
            End Set
        End Property

        Public Property Model() As String
            Get
                Return mModel
            End Get
            Set(ByVal Value As String)
                mModel = Value
            End Set
        End Property

        Public Property LowImp() As Boolean
            Get
                Return mLowImp
            End Get
            Set(ByVal Value As Boolean)
                mLowImp = Value
            End Set
        End Property

        Public Property CeilingHeight() As Double
            Get
                ' Each read converts again from the stored feet, so repeated reads do not drift.
                ' For example, 12 ft reads as 3.66 in metric mode.
                If Units = "metric" Then
                    Return mCeilingHeight * 0.305
                Else
                    Return mCeilingHeight
                End If

            End Get
            Set(ByVal Value As Double)
                ' In metric mode the value is in metres, as the getter returns it, and is stored
                ' back in feet.
                If Units = "metric" Then
                    ' In metric mode, setting 3.05 stores 10.
                    Value = Value / 0.305
                End If
                mCeilingHeight = Value
            End Set
        End Property

        Public Property Tap() As String
            Get
                Return mTap
            End Get
            Set(ByVal Value As String)
                mTap = Value
            End Set
        End Property

        Public Property dB() As Integer
            Get
                Return mdB
            End Get
            Set(ByVal Value As Integer)
                mdB = Value
            End Set
        End Property

        Public Property SqFt() As Double
            Get
                Return mSqFt
            End Get
            Set(ByVal Value As Double)
                mSqFt = Value
            End Set
        End Property

        Public Property TotalVariance() As Integer
            Get
                Return mTotalVariance
            End Get
            Set(ByVal Value As Integer)
                mTotalVariance = Value
            End Set
        End Property

        Public Property TotalSpeakers() As Integer
            Get
                Return mTotalSpeakers
            End Get
            Set(ByVal Value As Integer)
                mTotalSpeakers = Value
            End Set
        End Property

        ''' <summary>
        ''' CStr of 3 gives "3". GetResults turns the text back into a number with CInt when it
        ''' copies a row, and the setter throws for text that is not numeric.
        ''' </summary>
        Public Property SubWooferRatio() As String
            Get
                Return CStr(mSubWooferRatio)
            End Get
            Set(ByVal Value As String)
                mSubWooferRatio = CInt(Value)
            End Set
        End Property

        Public Property SubWooferRationMultiplier() As Integer
            Get
                Return mSubWooferRationMultiplier
            End Get
            Set(ByVal Value As Integer)
                mSubWooferRationMultiplier = Value
            End Set
        End Property


        ''' <summary>
        ''' Compares only TotalSpeakers, in ascending order. obj must be a ClsSpeaker, or CType
        ''' throws InvalidCastException.
        ''' </summary>
        Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
            Dim Speaker As ClsSpeaker

            Speaker = CType(obj, ClsSpeaker)

            Return Me.TotalSpeakers.CompareTo(Speaker.TotalSpeakers)

        End Function
    End Class

    ''' <summary>
    ''' This is used to model hte list of speakers in RENRETOR
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ClsSpeakerModel
        Implements System.Collections.IEnumerator, System.Collections.IEnumerable

        Private mSpeakerName As String
        Private mSoundLevel As String
        ''' <summary>
        ''' Backing array, which starts with one empty slot. AddSpeaker fills that slot first and
        ''' then grows the array by one slot per further speaker, so after n adds (n at least 1) it
        ''' holds exactly n rows.
        ''' </summary>
        Private mSpeakers(0) As ClsSpeaker
        Private mSpeaker As ClsSpeaker

        'Vars used to simulate enumeration
        Private iCurrent As Integer = 0
        ''' <summary>
        ''' Position used by MoveNext and Current. A value of -1 means before the first row, and
        ''' Reset restores it.
        ''' </summary>
        Private ptr As Integer = -1
        ''' <summary>
        ''' Count of filled slots, which is also the index the next AddSpeaker writes to. MoveNext
        ''' and GetEnumerator stop at this count.
        ''' </summary>
        Private UpperBnd As Integer = 0

        ''' <summary>
        ''' Constructor for ClsSpeakerModel 
        ''' </summary>
        ''' <param name="SpeakerName">Name of List of Speakers I.E. "Control26C/CT"</param>
        ''' <param name="SoundLevel">Test message info I.E. "High/Medium sound level and High Ceilings"</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal SpeakerName As String, ByVal SoundLevel As String)
            mSpeakerName = SpeakerName
            mSoundLevel = SoundLevel
        End Sub

        ''' <summary>
        ''' Sorts a ClsSpeakerModel object by TotalSpeakers
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub Sort()
            ' Sorts every slot of the array. With no speakers added, the single empty slot is the
            ' only element, so nothing is compared.
            Array.Sort(mSpeakers)
        End Sub

        ''' <summary>
        ''' Use this to add speakers to the list in a ClsSpeakerModel object
        ''' </summary>
        ''' <param name="Model"></param>
        ''' <param name="LowImp"></param>
        ''' <param name="CeilingHeight"></param>
        ''' <param name="Tap"></param>
        ''' <param name="dB"></param>
        ''' <param name="Sqft"></param>
        ''' <param name="TotalSpeakers"></param>
        ''' <param name="SubWooferRatio"></param>
        ''' <param name="SubWooferRationMultiplier"></param>
        ''' <remarks></remarks>
        Public Sub AddSpeaker(ByVal Model As String, ByVal LowImp As Boolean, ByVal CeilingHeight As Integer, ByVal Tap As String, ByVal dB As Integer, ByVal Sqft As Integer, Optional ByVal TotalSpeakers As Integer = 0, Optional ByVal SubWooferRatio As Integer = 0, Optional ByVal SubWooferRationMultiplier As Integer = 1)
            ' TotalVariance is always 0 for rows added here.
            Dim Speaker As New ClsSpeaker(Model, LowImp, CeilingHeight, Tap, dB, Sqft, TotalSpeakers, SubWooferRatio, SubWooferRationMultiplier, 0)

            ' Growth by one slot at a time. The first add writes slot 0 without resizing. The
            ' second finds UpperBnd 1 above UBound 0 and grows the array to two slots. ReDim
            ' Preserve copies the existing rows into the larger array.
            If UpperBnd > UBound(mSpeakers) Then
                ReDim Preserve mSpeakers(0 To UBound(mSpeakers) + 1)
            End If

            mSpeakers(UpperBnd) = Speaker

            UpperBnd += 1


        End Sub

        ''' <summary>
        ''' This is used to simulate enumeration
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property Current() As Object Implements System.Collections.IEnumerator.Current
            Get
                ' Valid only after MoveNext has returned True. Before that, ptr is -1 and the
                ' index is out of range.
                Return mSpeakers(ptr)
            End Get
        End Property

        ''' <summary>
        ''' This is used to simulate enumeration
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function MoveNext() As Boolean Implements System.Collections.IEnumerator.MoveNext
            ' Advances first and then tests. With three rows the calls return True, True, True and
            ' then False. When the test fails the function ends with no Return, which yields the
            ' Boolean default of False.
            ptr += 1

            If ptr < UpperBnd Then
                Return True
            End If
        End Function

        ''' <summary>
        ''' This is used to simulate enumeration
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub Reset() Implements System.Collections.IEnumerator.Reset
            ptr = -1
        End Sub

        ''' <summary>
        ''' This is used to simulate enumeration
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Each For Each gets its own position over the filled slots, so the list can be
            ' walked again, or inside another loop over it, without Reset.
            Return Linq.Enumerable.Take(mSpeakers, UpperBnd).GetEnumerator()
        End Function

    End Class 'ClsSpeakerModel

#End Region


End Class
