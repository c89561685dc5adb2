''' <summary>
''' Checks that switching the preferences dialog to metric converts the listener height on screen,
''' and that OK writes units, height and the welcome flag to the registry and applies them to
''' Globals at once.
''' </summary>
Public Class PreferencesTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    <Fact>
    Public Sub OkStoresUnitsListenerHeightAndWelcomeAndAppliesThem()
        Dim Main As FrmMain = Ui.StartMain("english")
        Dim Before, After As String
        ' Answering runs the menu click while a timer hands the modal dialog to the lambda, which
        ' must close it, here with OK.
        Ui.Answering(Sub() Main.MnuToolsPrefs.PerformClick(),
                     Sub(Dialog)
                         Dim Prefs As frmPreferences = CType(Dialog, frmPreferences)
                         Before = Prefs.txtLH.Text
                         Prefs.RdoMetric.Checked = True
                         After = Prefs.txtLH.Text
                         Prefs.chkWelcome.Checked = True
                         Prefs.BtnOK.PerformClick()
                     End Sub)
        ' 4 feet are 1.22 meters.
        Assert.Equal("4", Before)
        ' CStr formats 1.22 with the current culture's decimal separator, as the text box and the
        ' stored entry show it.
        Assert.Equal(CStr(1.22), After)
        Assert.Equal("metric", Globals.GetRegistryEntry("UNITS"))
        Assert.Equal(CStr(1.22), Globals.GetRegistryEntry("LH"))
        Assert.Equal("1", Globals.GetRegistryEntry("Welcome"))
        Assert.Equal("metric", Globals.Units)
        Assert.Equal(CStr(1.22), Globals.LH)
        Assert.Equal("1", Globals.ShowWelcome)
        Assert.Equal("meters", Globals.UnitName)
    End Sub

End Class
