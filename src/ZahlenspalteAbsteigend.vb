''' <summary>
''' Puts the rows of a grid in order by the numbers of one column, highest first; an empty cell comes
''' below any number. Used by DataGridView.Sort(IComparer) for totals and averages with decimals.
''' </summary>
Public Class ZahlenspalteAbsteigend
    Implements IComparer

    Private ReadOnly Spalte As Integer

    Public Sub New(Spalte As Integer)
        Me.Spalte = Spalte
    End Sub

    Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
        Dim a As Object = CType(x, DataGridViewRow).Cells(Spalte).Value
        Dim b As Object = CType(y, DataGridViewRow).Cells(Spalte).Value
        Dim aLeer As Boolean = IsNothing(a) OrElse IsDBNull(a) OrElse CStr(a) = ""
        Dim bLeer As Boolean = IsNothing(b) OrElse IsDBNull(b) OrElse CStr(b) = ""
        If aLeer Or bLeer Then Return aLeer.CompareTo(bLeer)
        Return CDec(b).CompareTo(CDec(a))
    End Function
End Class
