' Holds application-wide state in shared fields: unit choice, recently entered dimensions, the
' main form, printer settings and a SQL transaction. It also steps the user through the
' speaker-configuration wizard. Each call closes the current screen, copies its answers into a
' speaker-configuration object, and opens the next screen as an MDI child of MainForm. Registry
' helpers keep per-user settings under one key in HKEY_CURRENT_USER\Software. CreateRegistryHive
' has to create that key before WriteRegistryEntry can write to it. ParseKey splits composite keys
' wherever KeySeperator appears.
Imports System.Resources
Imports System.Data.SqlClient
Imports Microsoft.Win32
''' <summary>
''' The constructor is private and every member is Shared, so the class is never instantiated and
''' all forms see the same values for the life of the process.
''' </summary>
Public NotInheritable Class Globals
    Private Shared mUnits As String
    Private Shared mLH As String
    Private Shared mShowWelcome As String

    ''' <summary>
    ''' Read only by ConnectionString, which drops each value into its keyword slot.
    ''' </summary>
    Private Shared mDataSource, mCatalog, mUID, mPWD, mPersistSecInfo, mRootDir As String
    Private Shared mAppName As String
    Private Shared mForms As Collection

    ''' <summary>
    ''' Most recently entered values, kept as plain strings and exposed through the Last*
    ''' properties.
    ''' </summary>
    Private Shared mLastLength, mLastWidth, mLastHeight, mLastSpeaker, mLastLayout, mLastSquare, mLastHex As String
    Private Shared mPrtSettings As Drawing.Printing.PrinterSettings


    ''' <summary>
    ''' The delimiter ParseKey looks for; it is matched as a whole string, not character by
    ''' character.
    ''' </summary>
    Private Shared mKEY_SEPERATOR As String = "ABCD-1232-2423-4242"
    Private Shared mAppVersion As String = "2.1"

    ''' <summary>
    ''' Called with no form to start the wizard, or with the screen being left and the button
    ''' pressed. It copies that screen's answers into the config object, closes the screen, picks
    ''' the target, then builds the target screen around the same object. Config2 chooses the route:
    ''' 0 goes 2→3→5, 1 goes 2→4→5, 2 goes 2→3→4→5, and every route then reaches 6.
    ''' </summary>
    Public Shared Sub ShowWizardScreens(Optional ByVal ip_spkrconfigobj As NewSpkrConfig = Nothing, Optional ByVal Loadedfromfile As Boolean = False, Optional ByVal BtnNext As Boolean = False, Optional ByVal BtnPrev As Boolean = False, Optional ByVal FrmObject As Form = Nothing)
        ' This fresh object is replaced whenever ip_spkrconfigobj is passed, which is how answers
        ' from earlier screens carry forward. With a form but no passed object, only the current
        ' screen's answers survive.
        Dim spkrconfigobj As New NewSpkrConfig
        Dim _Result As System.Windows.Forms.DialogResult = DialogResult.OK
        Dim CurrentForm As String = ""
        ' Default target. Any path below that sets no other target reopens WizConfig2: neither
        ' button pressed, Back from screen 2, or Next from screen 6.
        Dim StartConfig As String = "WizConfig2"

        If ip_spkrconfigobj Is Nothing Then
            ' Do Nothing
        Else
            spkrconfigobj = ip_spkrconfigobj
        End If

        If FrmObject Is Nothing Then
            If Loadedfromfile Then
                StartConfig = "WizConfig6"
            Else
                ' A fresh start throws away any passed config, so screen 2 opens with default
                ' answers. A loaded file instead jumps straight to screen 6 with the passed
                ' object.
                spkrconfigobj = New NewSpkrConfig
                StartConfig = "WizConfig2"
            End If
            'Start New Configuration
        Else
            'Check if Form Object Passed not nothing. if so then Find name of the form and type cast it.
            Select Case FrmObject.Name
                ' FrmObject.Name must equal one of these strings exactly; a form with any other
                ' name matches no case and StartConfig stays WizConfig2.
                Case "WizConfig2"
                    Dim cfg2 As WizConfig2
                    cfg2 = CType(FrmObject, WizConfig2)
                    CurrentForm = "WizConfig2"
                    ' Answers are copied out before Close, because closing a modeless form also
                    ' disposes it.
                    spkrconfigobj.Config2 = cfg2.GetRdo()
                    spkrconfigobj.ConfigName = cfg2.ConfigName
                    spkrconfigobj.Config2_Low_add = cfg2.GetLowAdd()
                    spkrconfigobj.Config2_Low_only = cfg2.GetLowOnly()
                    cfg2.Close()
                    If BtnNext Then 'If user presses the "Next" button
                        ' Options 0 and 2 go through WizConfig3; option 1 skips to WizConfig4.
                        If spkrconfigobj.Config2 = 0 Or spkrconfigobj.Config2 = 2 Then 'Next Screen = WizConifg3
                            StartConfig = "WizConfig3"
                        Else ' Next Screen = WizConfig4
                            StartConfig = "WizConfig4"
                        End If
                    End If
                Case "WizConfig3"
                    Dim cfg3 As WizConfig3
                    cfg3 = CType(FrmObject, WizConfig3)
                    CurrentForm = "WizConfig3"
                    spkrconfigobj.Config3 = cfg3.GetRdo()
                    spkrconfigobj.Config3text = cfg3.getRdoText()
                    cfg3.Close()
                    If BtnNext Then 'If user presses the "Next" button
                        ' From screen 3, option 2 goes on to screen 4, while option 0 skips to
                        ' screen 5, matching the routes above.
                        If spkrconfigobj.Config2 = 1 Or spkrconfigobj.Config2 = 2 Then 'Next Screen = WizConifg4
                            StartConfig = "WizConfig4"
                        Else 'Next Screen = WizConfig5
                            StartConfig = "WizConfig5"
                        End If
                    End If
                    If BtnPrev Then 'If user presses the "Back" Button. Next screen = WizConfig2
                        StartConfig = "WizConfig2"
                    End If
                Case "WizConfig4"
                    Dim cfg4 As WizConfig4
                    cfg4 = CType(FrmObject, WizConfig4)
                    CurrentForm = "WizConfig4"
                    spkrconfigobj.Config4 = cfg4.GetRdo()
                    spkrconfigobj.Config4text = cfg4.getRdoText()
                    cfg4.Close()
                    If BtnNext Then 'If user presses the "Next" button. Next screen = WizConfig5
                        StartConfig = "WizConfig5"
                    End If
                    If BtnPrev Then 'If user presses the "Back" Button
                        ' Back retraces the forward route: option 1 reached screen 4 straight from
                        ' screen 2, so it returns there.
                        If spkrconfigobj.Config2 = 0 Or spkrconfigobj.Config2 = 2 Then 'Next Screen = WizConfig3
                            StartConfig = "WizConfig3"
                        Else
                            StartConfig = "WizConfig2"

                        End If
                    End If
                Case "WizConfig5"
                    Dim cfg5 As WizConfig5
                    cfg5 = CType(FrmObject, WizConfig5)
                    CurrentForm = "WizConfig5"
                    spkrconfigobj.Config5Width = cfg5.RoomWidth
                    spkrconfigobj.Config5Len = cfg5.RoomLength
                    spkrconfigobj.Config5Ceiling = cfg5.RoomHeight
                    cfg5.Close()
                    If BtnNext Then 'If user presses the "Next" button. Next screen = WizConfig6
                        StartConfig = "WizConfig6"
                    End If
                    If BtnPrev Then 'If user presses the "Back" Button
                        ' A Config2 value other than 0, 1 or 2 matches no case here, leaving the
                        ' target at WizConfig2.
                        Select Case spkrconfigobj.Config2
                            Case 0
                                StartConfig = "WizConfig3"
                            Case 1
                                StartConfig = "WizConfig4"
                            Case 2
                                StartConfig = "WizConfig4"
                        End Select
                    End If
                Case "WizConfig6"
                    Dim cfg6 As WizConfig6
                    cfg6 = CType(FrmObject, WizConfig6)
                    CurrentForm = "WizConfig6"
                    ' Screen 6 hands back no answers; only Back sets a target here.
                    cfg6.Close()
                    If BtnPrev Then 'If user presses the "Back" Button. Next screen = WizConfig5
                        StartConfig = "WizConfig5"
                    End If
            End Select
        End If

        'Find next screen and display it.
        Select Case StartConfig
            ' Each branch builds a new form, gives it the shared config object and restores its
            ' controls from the stored answers, so returning to a screen shows earlier choices.
            Case "WizConfig2"
                Dim cfgw2 As New WizConfig2
                CurrentForm = "WizConfig2"
                cfgw2.NewSpeakerConfig = spkrconfigobj
                cfgw2.SetRdo(spkrconfigobj.Config2)
                cfgw2.ConfigName = spkrconfigobj.ConfigName
                cfgw2.SetLowAdd(spkrconfigobj.Config2_Low_add)
                cfgw2.SetLowOnly(spkrconfigobj.Config2_Low_only)
                ' MainForm must be set to an MDI container before the wizard runs, because every
                ' screen is attached to it as a child. Each screen is attached before it is shown,
                ' since Mono runs Load again when a shown form is moved into the MDI parent.
                cfgw2.MdiParent = MainForm
                ' Show is modeless, so this method does not wait for the user's choice before
                ' carrying on.
                cfgw2.Show()
            Case "WizConfig3"
                Dim cfgw3 As New WizConfig3
                CurrentForm = "WizConfig3"
                cfgw3.NewSpeakerConfig = spkrconfigobj
                cfgw3.SetRdo(spkrconfigobj.Config3)
                cfgw3.MdiParent = MainForm
                cfgw3.Show()
            Case "WizConfig4"
                Dim cfgw4 As New WizConfig4
                CurrentForm = "WizConfig4"
                cfgw4.NewSpeakerConfig = spkrconfigobj
                cfgw4.SetRdo(spkrconfigobj.Config4)
                cfgw4.MdiParent = MainForm
                cfgw4.Show()
            Case "WizConfig5"
                Dim cfgw5 As New WizConfig5
                CurrentForm = "WizConfig5"
                cfgw5.NewSpeakerConfig = spkrconfigobj
                cfgw5.RoomLength = spkrconfigobj.Config5Len 'Converted
                cfgw5.RoomWidth = spkrconfigobj.Config5Width 'Converted
                cfgw5.RoomHeight = spkrconfigobj.Config5Ceiling 'Converted
                cfgw5.MdiParent = MainForm
                cfgw5.Show()
            Case "WizConfig6"
                Dim cfgw6 As New WizConfig6
                CurrentForm = "WizConfig6"
                cfgw6.NewSpeakerConfig = spkrconfigobj
                cfgw6.MdiParent = MainForm
                cfgw6.Show()
        End Select
        ' _Result is assigned only at its declaration and in the WizConfig6 branch below. This
        ' block recomputes the forward target from the screen just shown, using the same Config2
        ' routing as the Next branches.
        If _Result = System.Windows.Forms.DialogResult.OK Then
            'Get conditions by which we move to the next screen
            Select Case CurrentForm
                Case "WizConfig2"
                    If spkrconfigobj.Config2 = 0 Or spkrconfigobj.Config2 = 2 Then 'Next Screen = WizConifg3
                        StartConfig = "WizConfig3"
                    Else ' Next Screen = WizConfig4
                        StartConfig = "WizConfig4"
                    End If
                Case "WizConfig3"
                    If spkrconfigobj.Config2 = 1 Or spkrconfigobj.Config2 = 2 Then 'Next Screen = WizConifg4
                        StartConfig = "WizConfig4"
                    Else 'Next Screen = WizConfig5
                        StartConfig = "WizConfig5"
                    End If
                Case "WizConfig4"
                    StartConfig = "WizConfig5"
                Case "WizConfig5"
                    StartConfig = "WizConfig6"
                Case "WizConfig6"
                    StartConfig = "WizDone"
                    _Result = System.Windows.Forms.DialogResult.Retry 'To stop trying to call another screen from case "WizConfig6"
            End Select
        End If
        ' Mirrors the Back routing above, keyed on the screen just shown; it runs only when
        ' _Result is Yes.
        If _Result = System.Windows.Forms.DialogResult.Yes Then
            Select Case CurrentForm
                Case "WizConfig3"
                    StartConfig = "WizConfig2"
                Case "WizConfig4"
                    If spkrconfigobj.Config2 = 0 Or spkrconfigobj.Config2 = 2 Then
                        StartConfig = "WizConfig3"
                    Else
                        StartConfig = "WizConfig2"
                    End If
                Case "WizConfig5"
                    If spkrconfigobj.Config2 = 1 Or spkrconfigobj.Config2 = 2 Then
                        StartConfig = "WizConfig4"
                    Else
                        StartConfig = "WizConfig3"
                    End If
                Case "WizConfig6"
                    StartConfig = "WizConfig5"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Private, so the class cannot be instantiated from outside.
    ''' </summary>
    Private Sub New()
    End Sub
    Public Shared ReadOnly Property AppVersion() As String
        Get
            Return mAppVersion
        End Get
    End Property

    Private Shared mMainForm As System.Windows.Forms.Form
    Public Shared Property MainForm() As Form
        Get
            Return mMainForm
        End Get
        Set(ByVal Value As Form)
            mMainForm = Value
        End Set
    End Property

    ''' <summary>
    ''' One shared PrinterSettings instance, so every form reads and writes the same printer choice.
    ''' </summary>
    Public Shared Property PrintSettings() As Drawing.Printing.PrinterSettings
        Get
            Return mPrtSettings
        End Get
        Set(ByVal Value As Drawing.Printing.PrinterSettings)
            mPrtSettings = Value
        End Set
    End Property

    Public Shared Property LastLength() As String
        Get
            Return mLastLength
        End Get
        Set(ByVal Value As String)
            mLastLength = Value
        End Set
    End Property
    Public Shared Property LastWidth() As String
        Get
            Return mLastWidth
        End Get
        Set(ByVal Value As String)
            mLastWidth = Value
        End Set
    End Property
    Public Shared Property ShowWelcome() As String
        Get
            Return mShowWelcome
        End Get
        Set(ByVal Value As String)
            mShowWelcome = Value
        End Set
    End Property
    Public Shared Property LastHeight() As String
        Get
            Return mLastHeight
        End Get
        Set(ByVal Value As String)
            mLastHeight = Value
        End Set
    End Property
    Public Shared Property LastSpeaker() As String
        Get
            Return mLastSpeaker
        End Get
        Set(ByVal Value As String)
            mLastSpeaker = Value
        End Set
    End Property
    Public Shared Property LastLayout() As String
        Get
            Return mLastLayout
        End Get
        Set(ByVal Value As String)
            mLastLayout = Value
        End Set
    End Property
    Public Shared Property LastSquare() As String
        Get
            Return mLastSquare
        End Get
        Set(ByVal Value As String)
            mLastSquare = Value
        End Set
    End Property
    Public Shared Property Lasthex() As String
        Get
            Return mLastHex
        End Get
        Set(ByVal Value As String)
            mLastHex = Value
        End Set
    End Property


    ''' <summary>
    ''' Matching is exact and case-sensitive on "english" and "metric". Any other Units value,
    ''' including Nothing before Units is set, leaves Get without a Return, so the property yields
    ''' Nothing.
    ''' </summary>
    Public Shared ReadOnly Property UnitName() As String


        Get
            'Returns the name of units selected by user in word english or metric
            Select Case mUnits
                Case "english"
                    Return "feet"
                Case "metric"
                    Return "meters"
            End Select
        End Get
    End Property

    ' Returns the Units selected by user
    Public Shared Property Units() As String
        Get
            Return mUnits
        End Get
        Set(ByVal Value As String)
            mUnits = Value
        End Set
    End Property
    Public Shared Property LH() As String
        Get
            Return mLH
        End Get
        Set(ByVal Value As String)
            mLH = Value
        End Set
    End Property
    ''' <summary>
    ''' Opens the key read-only and closes it at once; the result only tells whether the key exists,
    ''' and no value is read.
    ''' </summary>
    Public Shared Function CheckRegExists() As Boolean

        Dim regkey As RegistryKey = Registry.CurrentUser
        Dim bHiveExists As Boolean
        regkey = regkey.OpenSubKey("Software\\JBLPRO_CSC\\")

        ' OpenSubKey returns Nothing rather than throwing when the key is absent, and that is the
        ' test used here.
        If (regkey Is Nothing) Then
            bHiveExists = False
        Else
            bHiveExists = True
            regkey.Close()
        End If
        Return bHiveExists

    End Function
    ''' <summary>
    ''' Returns "" both when the key is missing and when the named value is missing, because
    ''' GetValue falls back to "". The caller cannot tell either case from a stored empty string.
    ''' Non-string values come back as their ToString text.
    ''' </summary>
    Public Shared Function GetRegistryEntry(ByVal SubKey As String) As String

        Dim regkey As RegistryKey = Registry.CurrentUser
        Dim sKey As String
        regkey = regkey.OpenSubKey("Software\\JBLPRO_CSC\\")

        If (regkey Is Nothing) Then
            sKey = ""
        Else
            sKey = regkey.GetValue(SubKey, "").ToString
            regkey.Close()
        End If

        Return sKey

    End Function
    ''' <summary>
    ''' CreateSubKey opens the key if it already exists. Units and LH are then overwritten with ""
    ''' and Welcome with "1", so calling this on an existing key resets those settings.
    ''' </summary>
    Public Shared Function CreateRegistryHive(ByRef RtnErr As String) As Boolean

        Dim regkey As RegistryKey = Registry.CurrentUser
        Dim rewkey As RegistryKey = Registry.CurrentUser
        Try
            ' The result is set through the function name. It is set to True first, so a run
            ' without an exception returns True with RtnErr empty.
            CreateRegistryHive = True
            RtnErr = ""
            'The base hive
            regkey = regkey.CreateSubKey("Software\\JBLPRO_CSC\\")
            rewkey = rewkey.OpenSubKey("Software\\JBLPRO_CSC\\", True)
            regkey.SetValue("Units", "")
            regkey.SetValue("LH", "")
            regkey.SetValue("Welcome", "1")
            regkey.Close()
            rewkey.Close()
        Catch ex As Exception
            ' Any exception, such as a registry access failure, becomes False plus the exception
            ' message in RtnErr instead of propagating.
            CreateRegistryHive = False
            RtnErr = ex.Message
        End Try

    End Function
    ''' <summary>
    ''' The key must already exist. If it does not, OpenSubKey returns Nothing and SetValue throws;
    ''' the Catch turns that into False with the message in rtnErr. The value is stored as a string.
    ''' </summary>
    Public Shared Function WriteRegistryEntry(ByVal SubKey As String, ByVal SubValue As String, ByRef rtnErr As String) As Boolean

        Dim regkey As RegistryKey = Registry.CurrentUser
        Try
            WriteRegistryEntry = True
            rtnErr = ""
            'Subkey now exists and can be referenced and changed
            regkey = regkey.OpenSubKey("Software\\JBLPRO_CSC\\", True)
            regkey.SetValue(SubKey, SubValue)
            regkey.Close()
        Catch ex As Exception
            WriteRegistryEntry = False
            rtnErr = ex.Message
        End Try


    End Function

    ''' <summary>
    ''' Rebuilt on every read from the shared fields in the SqlClient keyword=value form, each pair
    ''' ending in ";". A field that was never assigned leaves nothing after its "=".
    ''' </summary>
    Public Shared ReadOnly Property ConnectionString() As String

        Get

            Return "Password=" & mPWD & ";Persist Security Info=" & mPersistSecInfo & ";User ID=" & mUID & ";Initial Catalog=" & mCatalog & ";Data Source=" & mDataSource & ";"

        End Get

    End Property

    Public Shared ReadOnly Property AppName() As String
        Get
            Return mAppName
        End Get
    End Property

    Public Shared ReadOnly Property KeySeperator() As String

        Get
            Return mKEY_SEPERATOR
        End Get

    End Property

    ''' <summary>
    ''' Writes each piece of Key, split on KeySeperator, into consecutive slots of a
    ''' caller-allocated array. The caller sees the writes even though the array is passed ByVal,
    ''' because the array reference is shared. With S standing for the separator, "12S34" fills slot
    ''' 0 with "12" and slot 1 with "34". The array needs one more slot than the number of
    ''' separators, otherwise an IndexOutOfRangeException is thrown.
    ''' </summary>
    Public Shared Sub ParseKey(ByVal Key As String, ByVal PrimaryKeys() As String)

        Dim index As Integer
        Dim seplen As Integer = -1

        index = 0
        seplen = Key.IndexOf(KeySeperator)

        While seplen <> -1

            ' seplen is the separator's position, so the piece is exactly the first seplen
            ' characters.
            PrimaryKeys(index) = Key.Substring(0, seplen)

            ' Removes the piece plus the separator, so the next IndexOf searches only what
            ' remains; for "12S34" this leaves "34".
            Key = Key.Remove(0, (PrimaryKeys(index).Length + KeySeperator.Length))

            index += 1
            seplen = Key.IndexOf(KeySeperator)
        End While

        ' The remainder after the last separator is always stored. A key with no separator lands
        ' whole in slot 0, and a trailing separator leaves "" in the last slot.
        PrimaryKeys(index) = Key

    End Sub

    ''' <summary>
    ''' One transaction shared by the whole program; it is Nothing until assigned, and every reader
    ''' gets whatever was assigned last.
    ''' </summary>
    Private Shared _Transaction As System.Data.SqlClient.SqlTransaction = Nothing

    Public Shared Property Transaction() As System.Data.SqlClient.SqlTransaction
        Get
            Return _Transaction
        End Get
        Set(ByVal Value As System.Data.SqlClient.SqlTransaction)
            _Transaction = Value
        End Set
    End Property

End Class
