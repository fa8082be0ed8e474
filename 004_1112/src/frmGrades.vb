Public Class frmGrades

    Structure Person
        Dim name As String
        Dim socSecNum As String
        Dim semGrade As String
    End Structure

    Dim pupil As Student

    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click

        'When enter information button is pressed, assign name, masked SSN, and midterm/final grades to pupil
        ' CDbl throws on empty or non-numeric text, so such grades are reported before pupil is replaced.
        If Not IsNumeric(txtMidterm.Text) OrElse Not IsNumeric(txtFinal.Text) Then
            MessageBox.Show("Please enter numbers for the midterm and final grades.")
            Exit Sub
        End If
        pupil = New Student()
        pupil.Name = txtName.Text
        pupil.SocSecNum = mtxtSSN.Text
        pupil.Midterm = CDbl(txtMidterm.Text)
        pupil.Final = CDbl(txtFinal.Text)

        txtName.Clear()
        mtxtSSN.Clear()
        txtMidterm.Clear()
        txtFinal.Clear()

        MessageBox.Show("Student Recorded.")

    End Sub

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click

        'When display grades button is pressed, assign Person name, SSN, and semester letter grade
        Dim students(0) As Person
        ' pupil is Nothing until Enter Information has run once.
        If pupil Is Nothing Then
            MessageBox.Show("Please enter a student's information first.")
            Exit Sub
        End If
        students(0).name = pupil.Name
        students(0).socSecNum = pupil.SocSecNum
        students(0).semGrade = pupil.CalcSemGrade()

        'Load data grid view
        Dim query = From someone In students Select someone.name, someone.socSecNum, someone.semGrade
        ' Grid column names come from the Select field names, and the header lookups below depend
        ' on them.
        dgvGrades.DataSource = query.ToList
        dgvGrades.CurrentCell = Nothing

        'Put appropriate header text onto datagridview
        dgvGrades.Columns("name").HeaderText = "Student Name"
        dgvGrades.Columns("socSecNum").HeaderText = "SSN"
        dgvGrades.Columns("semGrade").HeaderText = "Grade"

    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click

        Me.Close()

    End Sub

End Class
