''' <summary>
''' Stores a student's name, social security number and two exam scores, and reduces the scores to a
''' pass or fail result. Midterm and Final are write-only, so their values come back out only
''' through CalcSemGrade, and any score never set counts as 0.
''' </summary>
Class Student

    Public Property Name() As String
        Get
            Return m_name
        End Get
        Set(ByVal Value As String)
            m_name = Value
        End Set
    End Property
    Public Property SocSecNum() As String
        Get
            Return m_ssn
        End Get
        Set(ByVal Value As String)
            m_ssn = Value
        End Set
    End Property
    Public WriteOnly Property Midterm() As Double
        Set(ByVal Value As Double)
            m_midterm = Value
        End Set
    End Property
    Public WriteOnly Property Final() As Double
        Set(ByVal Value As Double)
            m_final = Value
        End Set
    End Property


    Function CalcSemGrade() As String

        Dim average As Double
        average = (m_midterm + m_final) / 2
        ' Math.Round rounds halves to the nearest even number, so an average of 59.5 becomes 60
        ' and passes, while 58.5 becomes 58.
        average = Math.Round(average)

        ' A rounded average of exactly 60 passes.
        If average >= 60 Then
            Return "Pass"
        Else
            Return "Fail"
        End If

    End Function

    'Fields

    Dim m_name As String
    Dim m_ssn As String
    Dim m_midterm As Double
    Dim m_final As Double

End Class
