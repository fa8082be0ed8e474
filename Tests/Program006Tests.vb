Imports System.IO
Imports Xunit

Public Class Program006Tests

    ' FILE1 repeats Bob; Carol and Dave stand in both files.
    <Theory>
    <InlineData("btnConcat", "Concat.txt", "Anne|Bob|Carol|Bob|Dave|Carol|Dave|Eve")>
    <InlineData("btnUnion", "Union.txt", "Anne|Bob|Carol|Dave|Eve")>
    <InlineData("btnIntersect", "Intersect.txt", "Carol|Dave")>
    <InlineData("btnExcept", "Delete.txt", "Anne|Bob")>
    Sub ButtonWritesItsFile(ByVal button As String, ByVal output As String, ByVal expected As String)
        NewWorkingFolder()
        File.WriteAllLines("FILE1.txt", {"Anne", "Bob", "Carol", "Bob", "Dave"})
        File.WriteAllLines("FILE2.txt", {"Carol", "Dave", "Eve"})
        Using form As New _8_1_5.frmCombine()
            form.Show()
            CType(form.Controls(button), Button).PerformClick()
        End Using
        Assert.Equal(expected.Split("|"c), File.ReadAllLines(output))
    End Sub
End Class
