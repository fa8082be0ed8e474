Imports Xunit

Public Class Program013Tests

    ''' <summary>Adds a new city of Peru, named name, through the navigator and fills in its boxes.</summary>
    Private Shared Sub AddCity(ByVal form As WindowsApplication1.frmCities, ByVal name As String)
        ' Add New appends a blank row and moves the bound boxes to it, so the texts typed next
        ' fill that row.
        form.BindingNavigatorAddNewItem.PerformClick()
        form.NameTextBox.Text = name
        form.CountryTextBox.Text = "Peru"
        form.Pop2010TextBox.Text = "8.9"
        form.Pop2015TextBox.Text = "9.9"
    End Sub

    ''' <summary>The Cities table as MEGACITIES.db holds it now.</summary>
    Private Shared Function SavedCities() As WindowsApplication1.MEGACITIESDataSet.CitiesDataTable
        ' A fresh table and adapter read the database file itself rather than the form's in-memory
        ' data set.
        Dim cities As New WindowsApplication1.MEGACITIESDataSet.CitiesDataTable()
        Dim adapter As New WindowsApplication1.MEGACITIESDataSetTableAdapters.CitiesTableAdapter()
        ' ClearBeforeFill stays False, which does no harm here because the table starts empty.
        adapter.Fill(cities)
        Return cities
    End Function

    <Fact>
    Sub NavigatorMovesThroughTheCities()
        NewFolderWithDatabase()
        Using form As New WindowsApplication1.frmCities()
            form.Show()
            ' The form opens on the first row the Cities select returns, with Tokyo first and
            ' Paris last.
            Assert.Equal("Tokyo", form.NameTextBox.Text)
            form.BindingNavigatorMoveNextItem.PerformClick()
            ' Next shows every bound box of the second row together, not only the name.
            Assert.Equal("Delhi|India|22.2|25.7", String.Join("|", form.NameTextBox.Text, form.CountryTextBox.Text, form.Pop2010TextBox.Text, form.Pop2015TextBox.Text))
            form.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal("Paris", form.NameTextBox.Text)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal("Moscow", form.NameTextBox.Text)
            form.BindingNavigatorMoveFirstItem.PerformClick()
            Assert.Equal("Tokyo", form.NameTextBox.Text)
        End Using
    End Sub

    <Fact>
    Sub SearchFindsTheCityOrGoesBackToTheOneShownBefore()
        NewFolderWithDatabase()
        Using form As New WindowsApplication1.frmCities()
            form.Show()
            form.txtCity.Text = "Cairo"
            form.btnSearch.PerformClick()
            Assert.Equal("Cairo", form.NameTextBox.Text)
            form.txtCity.Text = "Atlantis"
            ' A city that is not found gives a box with an empty caption.
            Assert.Equal("|City not found.", MessageShownBy(AddressOf form.btnSearch.PerformClick))
            ' A failed search leaves the current city, Cairo, in place.
            Assert.Equal("Cairo", form.NameTextBox.Text)
        End Using
    End Sub

    <Fact>
    Sub SaveWritesAnAddedAndADeletedCityToTheDatabase()
        NewFolderWithDatabase()
        Using form As New WindowsApplication1.frmCities()
            form.Show()
            ' Delete removes the current row, Tokyo, before a city is added, so Update has to send
            ' both a delete and an insert.
            form.BindingNavigatorDeleteItem.PerformClick()
            AddCity(form, "Lima")
            form.btnUpdate.PerformClick()
        End Using
        ' The table is read back after the form is disposed, so it shows what the save put into
        ' MEGACITIES.db.
        Dim cities = SavedCities()
        Assert.Null(cities.FindByname("Tokyo"))
        Dim lima = cities.FindByname("Lima")
        Assert.Equal("Peru|8.9|9.9", String.Join("|", lima.country, lima.pop2010, lima.pop2015))
        ' One city deleted and one added leave the 23 cities the database began with.
        Assert.Equal(23, cities.Count)
    End Sub

    <Fact>
    Sub SaveReportsANewCityThatIsAlreadyThereAndSavesItOnceRenamed()
        NewFolderWithDatabase()
        Using form As New WindowsApplication1.frmCities()
            form.Show()
            AddCity(form, "Cairo")
            ' Cairo is already a key, so the save fails on that name and the message quotes it,
            ' while the added row stays in the form.
            Assert.Contains("'Cairo'", MessageShownBy(AddressOf form.btnUpdate.PerformClick))
            form.NameTextBox.Text = "Lima"
            ' Renamed to Lima, the same added row now saves.
            form.btnUpdate.PerformClick()
        End Using
        Dim cities = SavedCities()
        ' The saved Lima row carries the country typed by AddCity.
        Assert.Equal("Peru", cities.FindByname("Lima").country)
    End Sub
End Class
