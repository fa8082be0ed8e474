' Rebuilds the justices list from JUSTICES.TXT into NEWFILE.TXT, sorted by appointment year and
' then by first name.
Option Strict On
Option Explicit On
Imports System.IO
Public Class frmJustices


    ''' <summary>
    ''' Each input line needs at least five comma-separated fields, with a whole number in the
    ''' fifth; otherwise the query throws.
    ''' </summary>
    Private Sub btnReorganize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReorganize.Click
        ' Procedure: btnReorganize_Click
        ' Purpose: Read from input file, sort the objects, write to the output file
        Dim lines() As String = File.ReadAllLines("JUSTICES.TXT")
        ' LINQ
        Dim justices = From line In lines
                       Let data = line.Split(","c)
                       Let firstName = data(0)
                       Let lastName = data(1)
                       Let yrAppointed = CInt(data(4))
                       Order By yrAppointed, firstName
                       Let newLine As String = firstName & " " & lastName & "," & yrAppointed
                       Select newLine
            ' The query runs only here, as WriteAllLines enumerates it, and replaces any existing
            ' file.
            File.WriteAllLines("NEWFILE.TXT", justices)
    End Sub
End Class
