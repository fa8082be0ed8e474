''' <summary>
''' Fills the Cities table when the form loads; clicking Display then shows cities whose population
''' grew by more than 1 from 2010 to 2015, largest growth first.
''' </summary>
Public Class frmCities

    Private Sub frmCities_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CitiesTableAdapter.Fill(Me.MegacitiesDataSet.Cities)

    End Sub

    Private Sub btnDisplay_Click(sender As Object, e As EventArgs) Handles btnDisplay.Click
        ' Filtering and sorting use the numeric increase, so the order stays numeric; the
        ' formatted string is for display only.
        Dim selectQuery = From city In MegacitiesDataSet.Cities _
          Let popIncrease As Double = city.pop2015 - city.pop2010 _
          Let formattedIncr As String = FormatNumber(popIncrease, 1) _
          Where popIncrease > 1 _
          Order By popIncrease Descending _
          Select city.name, formattedIncr

        dgvOutput.DataSource = selectQuery.ToList
        dgvOutput.CurrentCell = Nothing
        ' Grid column names come from the fields chosen in the query's Select.
        dgvOutput.Columns("name").HeaderText = "City"
        dgvOutput.Columns("formattedIncr").HeaderText = "Population Increase"

    End Sub
End Class
