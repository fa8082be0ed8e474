' Reads two name lists when the form is created, and each button writes one set result between
' them to a text file. The results are justices' full names that also appear among the presidents,
' the presidents absent from the justices' third field, and the sorted union of both. Names match
' only as exact whole strings.
Imports System.IO

Public Class frmCombine
    ''' <summary>
    ''' Both files are read once, when the form is constructed, so a missing file fails then rather
    ''' than on a click.
    ''' </summary>
    Dim justices() As String = File.ReadAllLines("Justices.txt")
    Dim presidents() As String = File.ReadAllLines("USPres.txt")
    Private Sub btnBoth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBoth.Click
        ' The first two comma fields are joined with a space, so "A,B,C" gives "A B". A line
        ' without a comma throws.
        Dim justicesTotal = From line In justices Let firstName = line.Split(","c)(0) Let lastName = line.Split(","c)(1) Let fullName = firstName & " " & lastName Select fullName
        ' Intersect also removes duplicate names.
        Dim personIntersection = From person In justicesTotal.Intersect(presidents)
        File.WriteAllLines("Both.txt", personIntersection.ToArray)
    End Sub
    Private Sub btnNoAppointments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoAppointments.Click
        ' The third field is taken, so every justices line needs at least two commas.
        Dim justicesTotal = From line In justices Let president = line.Split(","c)(2) Select president
        Dim everyone = From person In presidents
        ' Except keeps each remaining president once, and the result is then sorted.
        Dim difference = From pres In everyone.Except(justicesTotal) Order By pres Select pres
        File.WriteAllLines("Noappointments.txt", difference.ToArray)
    End Sub
    Private Sub btnOr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOr.Click
        Dim justicesTotal = From line In justices Let firstName = line.Split(","c)(0) Let lastName = line.Split(","c)(1) Let fullName = firstName & " " & lastName Select fullName
        Dim presidentsAll = From person In presidents
        ' Distinct after Order By keeps one copy of any name found in both lists.
        Dim allData = From person In presidentsAll.Concat(justicesTotal) Order By person Select person Distinct
        File.WriteAllLines("Or.txt", allData.ToArray)
    End Sub
End Class
