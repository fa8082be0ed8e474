Imports Mono.Data.Sqlite

''' <summary>
''' The table adapters of MEGACITIESDataSet. They read and write MEGACITIES.db, the SQLite database
''' in the working directory, each call on a connection of its own.
''' </summary>
Namespace MEGACITIESDataSetTableAdapters

    Friend Module MegacitiesDatabase

        Function NewAdapter(ByVal selectCommand As String) As SqliteDataAdapter
            Return New SqliteDataAdapter(selectCommand, "Data Source=MEGACITIES.db;FailIfMissing=True")
        End Function

        Function Fill(ByVal dataTable As DataTable, ByVal clearBeforeFill As Boolean, ByVal selectCommand As String) As Integer
            If clearBeforeFill Then
                dataTable.Clear()
            End If
            Using adapter = NewAdapter(selectCommand)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Module

    Public Class CitiesTableAdapter

        Private Const SelectCities As String = "SELECT name, country, pop2010, pop2015 FROM Cities"

        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As MEGACITIESDataSet.CitiesDataTable) As Integer
            Return MegacitiesDatabase.Fill(dataTable, ClearBeforeFill, SelectCities)
        End Function

        ''' <summary>
        ''' Writes the table's added, changed and deleted rows back, through the parameterized
        ''' commands that the command builder makes from the select and the table's key, name.
        ''' </summary>
        Public Function Update(ByVal dataTable As MEGACITIESDataSet.CitiesDataTable) As Integer
            Using adapter = NewAdapter(SelectCities), builder As New SqliteCommandBuilder(adapter)
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class

    Public Class CountriesTableAdapter

        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As MEGACITIESDataSet.CountriesDataTable) As Integer
            Return MegacitiesDatabase.Fill(dataTable, ClearBeforeFill, "SELECT name, pop2010, monetaryUnit FROM Countries")
        End Function
    End Class

    ''' <summary>
    ''' The form's record of its adapters and of the order in which changes are saved; the form
    ''' saves through CitiesTableAdapter.Update itself.
    ''' </summary>
    Public Class TableAdapterManager

        Public Enum UpdateOrderOption
            InsertUpdateDelete
            UpdateInsertDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property CitiesTableAdapter As CitiesTableAdapter
        Public Property CountriesTableAdapter As CountriesTableAdapter
        Public Property UpdateOrder As UpdateOrderOption
    End Class
End Namespace
