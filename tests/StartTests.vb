''' <summary>
''' Checks what the main form does on start: it registers itself in Globals, becomes an MDI
''' container and loads the stored units, and with no units stored it asks for them before showing
''' the welcome. The second test creates and shows the form inside Answering, because those dialogs
''' open while the form is being shown.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    <Fact>
    Public Sub MainFormBecomesGlobalsMainFormAndReadsStoredUnits()
        Dim Main As FrmMain = Ui.StartMain("metric")
        Assert.Same(Main, Globals.MainForm)
        Assert.True(Main.IsMdiContainer)
        Assert.Equal("metric", Globals.Units)
        Assert.Equal("meters", Globals.UnitName)
    End Sub

    <Fact>
    Public Sub StartWithNoUnitsStoredOpensPreferencesThenTheWelcome()
        ' What CreateRegistryHive leaves on a first start: no units, and the welcome on.
        Ui.Store("", Welcome:="1")
        Dim Main As FrmMain = Nothing
        Dim Shown As List(Of String) = Ui.Answering(Sub()
                                                        Main = New FrmMain
                                                        Main.Show()
                                                    End Sub,
                                                    Sub(Dialog)
                                                        ' OK in Preferences stores the default units,
                                                        ' english; any other dialog, here the welcome, is
                                                        ' simply closed.
                                                        If TypeOf Dialog Is frmPreferences Then
                                                            CType(Dialog, frmPreferences).BtnOK.PerformClick()
                                                        Else
                                                            Dialog.Close()
                                                        End If
                                                    End Sub)
        ' Order matters: Preferences must open first and the welcome second.
        Assert.Equal(2, Shown.Count)
        Assert.StartsWith("Preferences: ", Shown(0))
        Assert.StartsWith("Welcome: Choose File > New Configuration", Shown(1))
        Assert.Equal("english", Globals.GetRegistryEntry("UNITS"))
        Assert.Equal("english", Globals.Units)
    End Sub

End Class
