Imports Xunit

Public Class Program003Tests

    ''' <summary>Shows the order form and logs in under name through the login dialog it opens.</summary>
    Private Shared Function LoggedIn(ByVal name As String) As _9_3_2.frmOrder
        ' The form is built but not shown, because AnswerDialog must start its timer before
        ' form.Show opens the modal login dialog and blocks.
        Dim form As New _9_3_2.frmOrder()
        AnswerDialog(AddressOf form.Show,
                     Sub(dialog)
                         Dim login = CType(dialog, _9_3_2.frmLogin)
                         login.txtUserName.Text = name
                         ' frmLogin never reads the password box, so any text here only fills it.
                         login.txtPassword.Text = "secret"
                         ' AnswerDialog needs the answer to close the dialog, and Log In stores
                         ' the name in userName before closing it.
                         login.btnLogIn.PerformClick()
                     End Sub)
        Return form
    End Function

    <Fact>
    Sub LogInShowsTheUserNameOnTheOrderForm()
        Using form = LoggedIn("ann")
            ' The name typed in the dialog has to reach the order form's own user name box.
            Assert.Equal("ann", form.txtUserName.Text)
        End Using
    End Sub

    <Fact>
    Sub ProcessPricesEachItemAt20PlusFlat8()
        Using form = LoggedIn("ann")
            form.txtNumItems.Text = "3"
            form.btnProcess.PerformClick()
            ' Three items at 20 each plus the flat 8 give 68; FormatCurrency applies the current
            ' culture, so the check holds under any locale.
            Assert.Equal(FormatCurrency(68), form.txtTotalCost.Text)
        End Using
    End Sub

    <Fact>
    Sub ProcessReportsACountThatIsNotANumber()
        Using form = LoggedIn("ann")
            form.txtNumItems.Text = "three"
            ' The empty caption leaves nothing before the bar, and no total is written when the
            ' count cannot be read.
            Assert.Equal("|Please enter the number of items.", MessageShownBy(AddressOf form.btnProcess.PerformClick))
            Assert.Equal("", form.txtTotalCost.Text)
        End Using
    End Sub

    <Fact>
    Sub LogOutClosesTheOrderForm()
        Dim form = LoggedIn("ann")
        form.btnLogOut.PerformClick()
        ' Log Out closes the shown form, and closing disposes it, so the form sits outside Using
        ' and IsDisposed shows the close.
        Assert.True(form.IsDisposed)
    End Sub
End Class
