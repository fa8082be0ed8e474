' Loads two text files once as the form is built, and each button writes a new file from their
' lines: appended, merged, shared, or found only in the first.
Imports System.IO
Public Class frmCombine
    ''' <summary>
    ''' Both files are read at construction, so later edits to either file go unseen until the form
    ''' is recreated.
    ''' </summary>
    Dim firstSet() As String = File.ReadAllLines("FILE1.TXT")
    Dim secondSet() As String = File.ReadAllLines("FILE2.TXT")

    Private Sub btnConcat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConcat.Click
        File.WriteAllLines("CONCAT.TXT", firstSet.Concat(secondSet))
    End Sub

    Private Sub btnUnion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnion.Click
        ' Unlike Concat, Union, Intersect and Except keep each distinct line only once, comparing
        ' lines case-sensitively.
        File.WriteAllLines("UNION.TXT", firstSet.Union(secondSet))
    End Sub

    Private Sub btnIntersect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntersect.Click
        File.WriteAllLines("INTERSECT.TXT", firstSet.Intersect(secondSet))
    End Sub

    Private Sub btnExcept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcept.Click
        File.WriteAllLines("DELETE.TXT", firstSet.Except(secondSet))
    End Sub
End Class
