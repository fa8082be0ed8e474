''' <summary>
''' Windows form that applies an arithmetic operation to two typed numbers, using either an adding
''' machine or a calculator chosen by radio button. Each click parses both text boxes with CDbl,
''' sets the chosen object's operands, calls the operation and writes the result back as text. The
''' radio handlers only show or hide the multiply and divide buttons.
''' </summary>
Public Class frmCalculate

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Both objects live as long as the form, and every click overwrites their operands, so no
    ''' value carries over between clicks.
    ''' </summary>
    Dim adder As New AddingMachine()
    Dim calc As New Calculator()

    Private Sub radAddingMachine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAddingMachine.CheckedChanged
        btnMultiply.Visible = False
        btnDivide.Visible = False
    End Sub

    Private Sub radCalculator_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCalculator.CheckedChanged
        btnMultiply.Visible = True
        btnDivide.Visible = True
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Any other state, including neither radio button checked, falls through to the
        ' calculator.
        If radAddingMachine.Checked = True Then
            'use adder
            adder.FirstNumber = CDbl(txtNumber1.Text)
            adder.SecondNumber = CDbl(txtNumber2.Text)
            txtResult.Text = CStr(adder.Add)
        Else
            'use calc
            calc.FirstNumber = CDbl(txtNumber1.Text)
            calc.SecondNumber = CDbl(txtNumber2.Text)
            txtResult.Text = CStr(calc.Add())
        End If
    End Sub

    Private Sub btnSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubtract.Click
        If radAddingMachine.Checked = True Then
            'use adder
            adder.FirstNumber = CDbl(txtNumber1.Text)
            adder.SecondNumber = CDbl(txtNumber2.Text)
            txtResult.Text = CStr(adder.Subtract)
        Else
            'use calc
            calc.FirstNumber = CDbl(txtNumber1.Text)
            calc.SecondNumber = CDbl(txtNumber2.Text)
            txtResult.Text = CStr(calc.Subtract)
        End If
    End Sub

    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click
        'use calc
        calc.FirstNumber = CDbl(txtNumber1.Text)
        calc.SecondNumber = CDbl(txtNumber2.Text)
        txtResult.Text = CStr(calc.Multiply)
    End Sub

    Private Sub btnDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivide.Click
        'use calc
        calc.FirstNumber = CDbl(txtNumber1.Text)
        calc.SecondNumber = CDbl(txtNumber2.Text)
        ' Double division does not throw on a zero divisor: 5 and 0 give Infinity, and 0 and 0
        ' give NaN.
        txtResult.Text = CStr(calc.Divide)
    End Sub

End Class
