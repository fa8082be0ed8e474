Imports System.IO
Imports Xunit

Public Class Program011Tests

    ' FILE1 repeats Bob; Carol and Dave stand in both files.
    <Theory>
    <InlineData("btnConcat", "CONCAT.TXT", "Anne|Bob|Carol|Bob|Dave|Carol|Dave|Eve")>
    <InlineData("btnUnion", "UNION.TXT", "Anne|Bob|Carol|Dave|Eve")>
    <InlineData("btnIntersect", "INTERSECT.TXT", "Carol|Dave")>
    <InlineData("btnExcept", "DELETE.TXT", "Anne|Bob")>
    Sub ButtonWritesItsFile(ByVal button As String, ByVal output As String, ByVal expected As String)
        NewWorkingFolder()
        File.WriteAllLines("FILE1.TXT", {"Anne", "Bob", "Carol", "Bob", "Dave"})
        File.WriteAllLines("FILE2.TXT", {"Carol", "Dave", "Eve"})
        Using form As New _8_1_3.frmCombine()
            form.Show()
            CType(form.Controls(button), Button).PerformClick()
        End Using
        Assert.Equal(expected.Split("|"c), File.ReadAllLines(output))
    End Sub
End Class
