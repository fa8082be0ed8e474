Imports System.IO
Imports Xunit

Public Class Program006And011Tests

    ' FILE1 repeats Bob; Carol and Dave stand in both files. 006 names its files as written here,
    ' 011 names the same files in upper case.
    <Theory>
    <InlineData("btnConcat", "Concat.txt", "Anne|Bob|Carol|Bob|Dave|Carol|Dave|Eve")>
    <InlineData("btnUnion", "Union.txt", "Anne|Bob|Carol|Dave|Eve")>
    <InlineData("btnIntersect", "Intersect.txt", "Carol|Dave")>
    <InlineData("btnExcept", "Delete.txt", "Anne|Bob")>
    Sub ButtonWritesItsFile(ByVal button As String, ByVal output As String, ByVal expected As String)
        ' Each case runs twice, the False pass against _8_1_5.frmCombine and the True pass against
        ' _8_1_3.frmCombine, each in its own fresh folder.
        For Each upperCase In {False, True}
            ' named gives every file the spelling that the form under test reads or writes, for
            ' inputs and output alike.
            Dim named = Function(fileName As String) If(upperCase, fileName.ToUpperInvariant(), fileName)
            NewWorkingFolder()
            File.WriteAllLines(named("FILE1.txt"), {"Anne", "Bob", "Carol", "Bob", "Dave"})
            File.WriteAllLines(named("FILE2.txt"), {"Carol", "Dave", "Eve"})
            ' The two forms are different types, so one is cast to Form to give If a common type.
            Using form As Form = If(upperCase, New _8_1_3.frmCombine(), CType(New _8_1_5.frmCombine(), Form))
                form.Show()
                ' Controls looks the button up by the Name that the theory data gives.
                CType(form.Controls(button), Button).PerformClick()
            End Using
            ' Concat keeps every line in order with its repeats, while the other three lists hold
            ' each name once.
            Assert.Equal(expected.Split("|"c), File.ReadAllLines(named(output)))
        Next
    End Sub
End Class
