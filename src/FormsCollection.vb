''' <summary>
''' Keeps one shared list of Form objects in a VB Collection, which callers add to, remove from,
''' index and enumerate through the Forms module field.
''' </summary>
Friend Module FormsCollection
    Public Forms As New FormsCollectionClass
End Module

Friend Class FormsCollectionClass
    Implements System.Collections.IEnumerable

    Private c As New Collection

    Public Sub Add(ByVal f As Form)
        c.Add(f)
    End Sub

    Public Sub Remove(ByVal f As Form)
        Dim i As Integer
        ' Positions run from 1, matches are by reference, and only the first occurrence is
        ' removed.
        For i = 1 To c.Count
            If f Is c(i) Then
                c.Remove(i)
                Exit For
            End If
        Next
    End Sub

    Default Public ReadOnly Property Item(ByVal index As Object) As Form
        Get
            ' Numeric indexes are 1-based positions in the Collection.
            Return c(index)
        End Get
    End Property

    Public Overridable Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return c.GetEnumerator
    End Function
End Class
