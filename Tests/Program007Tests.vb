Imports Xunit

Public Class Program007Tests

    ''' <summary>
    ''' Clicks button and returns what the form then shows in its result box.
    ''' </summary>
    Private Shared Function Result(ByVal form As _11_3_1.frmCalculate, ByVal button As Button) As String
        button.PerformClick()
        Return form.txtResult.Text
    End Function

    <Fact>
    Sub AddingMachineAddsAndSubtractsWithTimesAndDivideHidden()
        Using form As New _11_3_1.frmCalculate()
            form.Show()
            ' Without any choice made, the form starts as the adding machine, so times and divide
            ' start hidden.
            Assert.False(form.btnMultiply.Visible Or form.btnDivide.Visible)
            form.txtNumber1.Text = "7"
            form.txtNumber2.Text = "2"
            Assert.Equal("9", Result(form, form.btnAdd))
            Assert.Equal("5", Result(form, form.btnSubtract))
        End Using
    End Sub

    <Fact>
    Sub CalculatorDoesAllFourOperations()
        Using form As New _11_3_1.frmCalculate()
            form.Show()
            ' Checking the calculator option is what must bring times and divide into view.
            form.radCalculator.Checked = True
            form.txtNumber1.Text = "7"
            form.txtNumber2.Text = "2"
            Assert.Equal("9", Result(form, form.btnAdd))
            Assert.Equal("5", Result(form, form.btnSubtract))
            Assert.Equal("14", Result(form, form.btnMultiply))
            ' 7 divided by 2 gives 3.5, so the division keeps the fraction rather than dividing
            ' whole numbers.
            Assert.Equal("3.5", Result(form, form.btnDivide))
        End Using
    End Sub

    <Fact>
    Sub SwitchingTheMachineShowsAndHidesTimesAndDivide()
        Using form As New _11_3_1.frmCalculate()
            form.Show()
            form.radCalculator.Checked = True
            Assert.True(form.btnMultiply.Visible And form.btnDivide.Visible)
            form.radAddingMachine.Checked = True
            ' Going back to the adding machine must hide both buttons again, not only when the
            ' form first opens.
            Assert.False(form.btnMultiply.Visible Or form.btnDivide.Visible)
        End Using
    End Sub

    <Fact>
    Sub DividingByZeroGivesInfinityOrNaN()
        Using form As New _11_3_1.frmCalculate()
            form.Show()
            form.radCalculator.Checked = True
            form.txtNumber1.Text = "5"
            form.txtNumber2.Text = "0"
            ' 5 over 0 shows Infinity and 0 over 0 shows NaN, as floating-point division gives,
            ' with no message box opened.
            Assert.Equal("Infinity", Result(form, form.btnDivide))
            form.txtNumber1.Text = "0"
            Assert.Equal("NaN", Result(form, form.btnDivide))
        End Using
    End Sub
End Class
