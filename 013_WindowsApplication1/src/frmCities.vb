Public Class frmCities

    Private Sub frmCities_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CitiesTableAdapter.Fill(Me.MEGACITIESDataSet.Cities)

        NameTextBox.SelectionStart = 0
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' Commit the pending text box edit first, or Update misses it: ValidateChildren writes the boxes
        ' into the row, since Mono's EndEdit does not, and EndEdit ends the row's edit.
        Me.ValidateChildren()
        ' A new city whose name is missing or already in the table can't end its edit; say why, and
        ' keep the row so the user can correct it and save again.
        Try
            Me.BindingSource1.EndEdit()
        Catch ex As System.Data.DataException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Me.CitiesTableAdapter.Update(Me.MEGACITIESDataSet.Cities)

    End Sub

    Private Sub BindingSource1_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles BindingSource1.ListChanged

        ' Mono's BindingSource stays on the shown city after AddNew, so move to the new row, as
        ' .NET does, before the user fills it in.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(BindingSource1(e.NewIndex), DataRowView).IsNew Then
            BindingSource1.Position = e.NewIndex
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Dim strPreviousCity As String

        ' Kept so a failed search can return here.
        strPreviousCity = NameTextBox.Text

        BindingSource1.Position = BindingSource1.Find("name", txtCity.Text)

        ' Find returns -1 when nothing matches, which leaves the form on some other record, so the
        ' shown name is compared instead, ignoring case as Find does.
        If String.Compare(NameTextBox.Text, txtCity.Text, True) <> 0 Then
            MessageBox.Show("City not found.")
            BindingSource1.Position = BindingSource1.Find("name", strPreviousCity)
        End If
    End Sub

End Class
