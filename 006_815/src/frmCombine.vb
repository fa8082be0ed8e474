Option Strict On
Option Explicit On
Imports System.IO
''' <summary>
''' Both files are read once, relative to the working directory, when the form is created; a missing
''' file throws before the form opens, and later edits to either file are not seen.
''' </summary>
Public Class frmCombine
    'Form level variables for the first and second sets
    Dim firstSet() As String = File.ReadAllLines("FILE1.txt")
    Dim secondSet() As String = File.ReadAllLines("FILE2.txt")

    Private Sub btnConcat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConcat.Click
        ' Print to a file the combined firstSet and secondSet (with repetitions).
        File.WriteAllLines("Concat.txt", firstSet.Concat(secondSet))
    End Sub

    Private Sub btnUnion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnion.Click
        ' Print to a file the combined firstSet and secondSet (without repetitions).
        File.WriteAllLines("Union.txt", firstSet.Union(secondSet))
    End Sub

    ''' <summary>
    ''' Lines match only when exactly equal, case included; each output file is overwritten.
    ''' </summary>
    Private Sub btnIntersect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIntersect.Click
        ' Find elements that are in both firstSet and secondSet and print those into a file.  
        File.WriteAllLines("Intersect.txt", firstSet.Intersect(secondSet))
    End Sub

    ''' <summary>
    ''' Except also drops repeated lines within the first file, even when the second file is empty.
    ''' </summary>
    Private Sub btnExcept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcept.Click
        'Find elements that are in the first set and not in the second and print the results to a file.
        File.WriteAllLines("Delete.txt", firstSet.Except(secondSet))
    End Sub
End Class
