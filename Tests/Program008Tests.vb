Imports Xunit

Public Class Program008Tests

    <Fact>
    Sub DisplayShowsTheCountrysRecord()
        ' Each test copies the shipped database into its own folder, so the values read are the
        ' shipped ones.
        NewFolderWithDatabase()
        Using form As New _10_1_2.frmCountries()
            form.Show()
            form.txtName.Text = "India"
            form.btnDisplay.PerformClick()
            ' The header texts are the Countries column names, and India's 2010 population shows
            ' as the database stores it.
            Assert.Equal({"name|pop2010|monetaryUnit", "India|1231|rupee"}, GridLines(form.dgvOutput))
        End Using
    End Sub

    <Fact>
    Sub CountryNotInTheTableIsReportedAndTheBoxCleared()
        NewFolderWithDatabase()
        Using form As New _10_1_2.frmCountries()
            form.Show()
            form.txtName.Text = "Atlantis"
            ' The caption Not Found comes before the bar, and the name box is emptied for the next
            ' try.
            Assert.Equal("Not Found|Country is not in table.", MessageShownBy(AddressOf form.btnDisplay.PerformClick))
            Assert.Equal("", form.txtName.Text)
        End Using
    End Sub
End Class
