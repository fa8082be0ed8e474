''' <summary>
''' Fills the dataset's country and city tables when the form loads, then, on each button click,
''' joins every city to its country by name and binds the rows, with populations formatted as
''' one-decimal text, to the grid.
''' </summary>
Public Class frmCities

    Private Sub frmCities_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CountriesTableAdapter.Fill(Me.MEGACITIESDataSet.Countries)
        Me.CitiesTableAdapter.Fill(Me.MEGACITIESDataSet.Cities)

    End Sub

    Private Sub btnDisplay_Click(sender As Object, e As EventArgs) Handles btnDisplay.Click
        ' This is an inner join, so cities whose country matches no country name are left out.
        Dim query = From city In MEGACITIESDataSet.Cities
                    Join country In MEGACITIESDataSet.Countries
                        On city.country Equals country.name
                    Let cityName = city.name, cityPop2010 = FormatNumber(city.pop2010, 1)
                    Let cityPop2015 = FormatNumber(city.pop2015, 1)
                    Let countryName = country.name
                    Let countryPop2010 = FormatNumber(country.pop2010, 1)
                    Select cityName, city.country, cityPop2010, cityPop2015, countryName, countryPop2010, country.monetaryUnit

        dgvOutput.DataSource = query.ToList
        ' Clears the current cell so no cell shows as selected after binding.
        dgvOutput.CurrentCell = Nothing
    End Sub
End Class
