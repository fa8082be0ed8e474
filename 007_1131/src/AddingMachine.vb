''' <summary>
''' Holds two Double operands as properties and adds or subtracts them on request.
''' </summary>
Class AddingMachine

    Property FirstNumber As Double
    Property SecondNumber As Double
    Public Function Add() As Double
        Return FirstNumber + SecondNumber
    End Function

    Public Function Subtract() As Double
        Return FirstNumber - SecondNumber
    End Function
End Class
