Imports Xunit

Public Class Program009Tests

    <Fact>
    Sub DisplayListsCitiesGrownByMoreThanOneMillionLargestFirst()
        NewFolderWithDatabase()
        Using form As New _10_1_3.frmCities()
            form.Show()
            ' Only cities whose 2015 population exceeds 2010 by more than one are listed, largest
            ' increase first, each rounded to one decimal.
            form.btnDisplay.PerformClick()
            ' Mexico City (0.9) and Buenos Aires (0.93) grew by less; Manila's 1.06 shows as 1.1.
            Assert.Equal({"City|Population Increase",
                          "Beijing|4.2", "Shanghai|3.7", "Delhi|3.5", "Dhaka|2.9", "Lagos|2.7", "Karachi|2.5", "Chongqing|2.1",
                          "Guangzhou|2.0", "Cairo|1.9", "Mumbai|1.6", "Istanbul|1.5", "Sao Paulo|1.4", "Tokyo|1.2", "Manila|1.1"},
                         GridLines(form.dgvOutput))
        End Using
    End Sub
End Class
