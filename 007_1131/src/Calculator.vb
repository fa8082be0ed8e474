''' <summary>
''' Extends AddingMachine with multiply and divide on the same two inherited operands.
''' </summary>
Class Calculator
    Inherits AddingMachine
    Public Function Multiply() As Double
        Return FirstNumber * SecondNumber
    End Function

    Public Function Divide() As Double
        Return FirstNumber / SecondNumber
    End Function
End Class
