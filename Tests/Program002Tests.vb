Imports System.IO
Imports Xunit

Public Class Program002Tests

    <Fact>
    Sub SortWritesFirstLastYearByYearThenFirstName()
        NewWorkingFolder()
        ' Byron White and Arthur Goldberg share 1962, so only the first-name key can put Arthur
        ' before Byron, and Earl Warren's 1953 puts him first.
        File.WriteAllLines("JUSTICES.TXT", {
            "Byron,White,John Kennedy,CO,1962",
            "Earl,Warren,Dwight Eisenhower,CA,1953",
            "Arthur,Goldberg,John Kennedy,IL,1962"})
        Using form As New _8_1_2.frmJustices()
            form.Show()
            form.btnReorganize.PerformClick()
        End Using
        ' Each written line keeps only the first name, last name and year from the five
        ' comma-separated fields of JUSTICES.TXT.
        Assert.Equal({"Earl Warren,1953", "Arthur Goldberg,1962", "Byron White,1962"}, File.ReadAllLines("NEWFILE.TXT"))
    End Sub
End Class
