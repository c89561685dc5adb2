Imports System.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user would: the real main form, menus and buttons, and the modal
''' dialogs the program opens, answered from a timer while they run.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Stores the settings the main form reads at its start, so that it opens no dialog.
    ''' </summary>
    Public Sub Store(ByVal Units As String, Optional ByVal LH As String = "4", Optional ByVal Welcome As String = "0")
        Dim Err As String = ""
        If Not Globals.CheckRegExists() Then Globals.CreateRegistryHive(Err)
        Globals.WriteRegistryEntry("UNITS", Units, Err)
        Globals.WriteRegistryEntry("LH", LH, Err)
        Globals.WriteRegistryEntry("Welcome", Welcome, Err)
    End Sub

    Public Function StartMain(Optional ByVal Units As String = "english") As FrmMain
        Store(Units)
        Dim Main As New FrmMain
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    ''' <summary>
    ''' The newest MDI child of the given type, or Nothing.
    ''' </summary>
    Public Function Child(Of T As Form)(ByVal Main As Form) As T
        Application.DoEvents()
        Return Main.MdiChildren.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>
    ''' Runs Act while a timer hands each modal dialog that opens to Answer, which must close it.
    ''' Returns the dialogs' captions and texts, in the order they opened.
    ''' </summary>
    Public Function Answering(ByVal Act As Action, ByVal Answer As Action(Of Form)) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Handled As New HashSet(Of Form)
        Dim Tick As New Timer With {.Interval = 100}
        AddHandler Tick.Tick, Sub()
                                  For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                      If Dialog.Modal AndAlso Dialog.Visible AndAlso Handled.Add(Dialog) Then
                                          Seen.Add(Dialog.Text & ": " & String.Join(" ", Dialog.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                          Answer(Dialog)
                                      End If
                                  Next
                              End Sub
        Tick.Start()
        Try
            Act()
        Finally
            Tick.Stop()
            Tick.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>
    ''' Runs Act and closes every message box it shows, returning their texts.
    ''' </summary>
    Public Function Messages(ByVal Act As Action) As List(Of String)
        Return Answering(Act, Sub(Dialog) Dialog.Close())
    End Function

    Public Sub CloseAll()
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
        Application.DoEvents()
    End Sub

End Module
