''' <summary>
''' Purpose: A program to display a table
'''          from a Countries database table.
''' </summary>
''' <remarks>
''' IDE: Visual Studio 2010
''' Input: a country name
''' Output: name, population, monetary unit
''' </remarks>
Public Class frmCountries
    Private Sub frmCountries_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Lookups read only this in-memory copy, which is filled once here.
        Me.CountriesTableAdapter.Fill(Me.MEGACITIESDataSet.Countries)

    End Sub


    ''' <summary>
    ''' Only a whole-name match counts, and zero or duplicate matches both report not found.
    ''' </summary>
    Private Sub btnDisplay_Click(sender As System.Object, e As System.EventArgs) Handles btnDisplay.Click

        ' Local variables
        Dim countryList = From country As MEGACITIESDataSet.CountriesRow In _
            MEGACITIESDataSet.Countries _
            Where country.name = txtName.Text _
            Select country.name, country.pop2010, country.monetaryUnit

        ' Populate datagridview with a found line of countries
        If countryList.Count = 1 Then
            ' A bare query cannot be a grid data source, so the matching rows are copied into a
            ' list.
            dgvOutput.DataSource = countryList.ToList
            dgvOutput.CurrentCell = Nothing ' Don't show the first entry as highlighted
        Else
            ' Message prompt that something is wrong
            MessageBox.Show("Country is not in table.", "Not Found")
            ' Blank out the error text, refocus to the country name for re-entry
            txtName.Clear()
            txtName.Focus()
        End If

    End Sub
End Class
