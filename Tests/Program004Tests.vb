Imports Xunit

Public Class Program004Tests

    ''' <summary>
    ''' Enters a passing student, whose grades of 70 and 80 average 75, and checks the confirmation
    ''' box that the Enter click shows.
    ''' </summary>
    Private Shared Sub EnterStudent(ByVal form As _11_1_2.frmGrades)
        form.txtName.Text = "Ann Lee"
        ' Only the nine digits are typed; the mask supplies the dashes that the grid later shows
        ' as 123-45-6789.
        form.mtxtSSN.Text = "123456789"
        form.txtMidterm.Text = "70"
        form.txtFinal.Text = "80"
        Assert.Equal("|Student Recorded.", MessageShownBy(AddressOf form.btnEnter.PerformClick))
    End Sub

    <Fact>
    Sub EnterRecordsTheStudentAndClearsTheBoxes()
        Using form As New _11_1_2.frmGrades()
            form.Show()
            EnterStudent(form)
            Assert.Equal("", form.txtName.Text & form.txtMidterm.Text & form.txtFinal.Text)
            ' A cleared masked box can still hold its literal characters in Text, so emptiness is
            ' checked through the count of filled edit positions.
            Assert.Equal(0, form.mtxtSSN.MaskedTextProvider.AssignedEditPositionCount)
        End Using
    End Sub

    <Fact>
    Sub DisplayShowsOneRowWithNameSsnAndGrade()
        Using form As New _11_1_2.frmGrades()
            form.Show()
            EnterStudent(form)
            form.btnDisplay.PerformClick()
            ' The first line holds the grid's header texts, then the single row for the student
            ' entered.
            Assert.Equal({"Student Name|SSN|Grade", "Ann Lee|123-45-6789|Pass"}, GridLines(form.dgvGrades))
        End Using
    End Sub

    <Fact>
    Sub EnterWithAGradeThatIsNotANumberKeepsTheStudentBefore()
        Using form As New _11_1_2.frmGrades()
            form.Show()
            EnterStudent(form)
            ' A new name with a blank midterm must be rejected, leaving Ann Lee as the student
            ' that Display still shows.
            form.txtName.Text = "Bob Day"
            form.txtMidterm.Text = ""
            form.txtFinal.Text = "80"
            Assert.Equal("|Please enter numbers for the midterm and final grades.", MessageShownBy(AddressOf form.btnEnter.PerformClick))
            form.btnDisplay.PerformClick()
            Assert.Equal({"Student Name|SSN|Grade", "Ann Lee|123-45-6789|Pass"}, GridLines(form.dgvGrades))
        End Using
    End Sub

    <Fact>
    Sub DisplayBeforeAnyEnterAsksForAStudent()
        Using form As New _11_1_2.frmGrades()
            form.Show()
            Assert.Equal("|Please enter a student's information first.", MessageShownBy(AddressOf form.btnDisplay.PerformClick))
            ' No rows show, so the message comes before the grid is filled.
            Assert.Equal(0, form.dgvGrades.Rows.Count)
        End Using
    End Sub

    <Fact>
    Sub GradePassesWhenTheAverageRoundsToSixty()
        ' Halves round to even: 59.5 becomes 60 and passes, 58.5 becomes 58 and fails.
        Assert.Equal("Pass", New _11_1_2.Student() With {.Midterm = 59, .Final = 60}.CalcSemGrade())
        Assert.Equal("Fail", New _11_1_2.Student() With {.Midterm = 58, .Final = 59}.CalcSemGrade())
    End Sub

    <Fact>
    Sub QuitClosesTheForm()
        ' Quit disposes the form, so it is made outside Using and checked through IsDisposed
        ' afterwards.
        Dim form As New _11_1_2.frmGrades()
        form.Show()
        form.btnQuit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
