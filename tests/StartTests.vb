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

End Class
