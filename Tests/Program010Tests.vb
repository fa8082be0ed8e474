Imports Xunit

Public Class Program010Tests

    <Fact>
    Sub DisplayJoinsEachCityWithItsCountry()
        NewFolderWithDatabase()
        Using form As New _10_1_5.frmCities()
            form.Show()
            form.btnDisplay.PerformClick()
            Dim lines = GridLines(form.dgvOutput)
            ' The city and country columns are renamed with city and country prefixes, since both
            ' tables have a name and a pop2010 column.
            Assert.Equal("cityName|country|cityPop2010|cityPop2015|countryName|countryPop2010|monetaryUnit", lines(0))
            Assert.Equal("Tokyo|Japan|36.8|38.0|Japan|128.1|yen", lines(1))
            ' One header line plus one line for each of the 23 cities.
            Assert.Equal(1 + 23, lines.Length)
        End Using
    End Sub

    <Fact>
    Sub CityWhoseCountryIsNotInTheTableIsLeftOut()
        NewFolderWithDatabase()
        Using form As New _10_1_5.frmCities()
            form.Show()
            ' A city added in memory whose country has no Countries row must not appear, so the
            ' count stays at one header plus 23.
            form.MEGACITIESDataSet.Cities.AddCitiesRow("Atlantis City", Nothing, 1, 2).country = "Atlantis"
            form.btnDisplay.PerformClick()
            Assert.Equal(1 + 23, GridLines(form.dgvOutput).Length)
        End Using
    End Sub
End Class
