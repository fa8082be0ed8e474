Public Class frmOrder

    Private Sub frmOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'login and password screen gets filled and opened.
        'A form can be used as a dialog box if you call its ShowDialog
        'method to display it.
        frmLogin.ShowDialog()
        ' ShowDialog blocks until the login form closes, so userName is read only after login
        ' finishes.
        txtUserName.Text = frmLogin.userName
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        'This sub calculates the total cost and puts it into the
        'txtTotalCost box.
        Dim numItems As Integer 'numItems would have issues if it was a string type
        Dim totalCost As Double 'totalCost would have issues if it was a string type
        ' CInt throws if the text is not a number, so such a count is reported instead.
        If Not IsNumeric(txtNumItems.Text) Then
            MessageBox.Show("Please enter the number of items.")
            Exit Sub
        End If
        numItems = CInt(txtNumItems.Text)
        ' Each item costs 20 plus a flat 8, so 3 items gives 68.
        totalCost = (numItems * 20) + 8
        txtTotalCost.Text = FormatCurrency(totalCost)
    End Sub

    Private Sub btnLogOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogOut.Click
        'This sub closes the order form
        Me.Close()

    End Sub

End Class
