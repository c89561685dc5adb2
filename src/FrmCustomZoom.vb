''' <summary>
''' Asks for a zoom percent. The report forms read GetZoom after the dialog closes with OK.
''' </summary>
Public Class FrmCustomZoom

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The number typed in the box, as a percent.
    ''' </summary>
    Public Function GetZoom() As Double
        Return CDbl(txtZoom.Text)
    End Function

End Class
