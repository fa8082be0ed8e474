Imports System.IO
Imports Xunit

Public Class Program012Tests

    ' William Taft was president and justice; he and the two who follow appointed no one here.
    <Theory>
    <InlineData("btnBoth", "Both.txt", "William Taft")>
    <InlineData("btnNoAppointments", "Noappointments.txt", "Jimmy Carter|William Taft|Zachary Taylor")>
    <InlineData("btnOr", "Or.txt", "Dwight Eisenhower|Earl Warren|Jimmy Carter|John Harlan|William Taft|Zachary Taylor")>
    Sub ButtonWritesItsSortedFile(ByVal button As String, ByVal output As String, ByVal expected As String)
        NewWorkingFolder()
        ' William Taft is both a justice here and a president in USPres.txt, so only he lands in
        ' Both.txt.
        File.WriteAllLines("Justices.txt", {
            "William,Taft,Warren Harding,OH,1921",
            "Earl,Warren,Dwight Eisenhower,CA,1953",
            "John,Harlan,Dwight Eisenhower,NY,1955"})
        ' Zachary Taylor appears twice in this file, yet each expected file lists him once.
        File.WriteAllLines("USPres.txt", {"Zachary Taylor", "William Taft", "Dwight Eisenhower", "Jimmy Carter", "Zachary Taylor"})
        Using form As New _8_1_6.frmCombine()
            form.Show()
            CType(form.Controls(button), Button).PerformClick()
        End Using
        ' Every expected file is in alphabetical order of the full name, first name first, as
        ' Jimmy Carter before John Harlan shows.
        Assert.Equal(expected.Split("|"c), File.ReadAllLines(output))
    End Sub
End Class
