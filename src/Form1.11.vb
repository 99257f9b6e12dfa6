' Computes a credit-weighted grade average for several fixed course lists on one form and shows it
' in a message box. Each calculation handler first checks that every combo box in its group has a
' selection. It then passes each box to gr, multiplies the returned integers by that course's
' credit hours, sums the products and divides by the group's total hours. Other handlers blank a
' group's combo boxes or end the program. The handlers share nothing but the form's controls and
' gr, so they can run in any order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Five-course list weighted 3, 3, 3, 3 and 12 hours; the last course alone carries half of the
    ''' 24 hours.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button32.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        ' Six slots (0 to 5) are declared, but only 0 to 4 are filled and summed.
        Dim gradePoint(5) As Integer
        Dim creditHour(5) As Integer
        Dim totalCreditHour As Integer

        ' Kept by hand as the sum of the creditHour entries (3+3+3+3+12 = 24); changing any credit
        ' hour without changing this skews the average.
        totalCreditHour = 24

        creditHour(0) = 3
        creditHour(1) = 3
        creditHour(2) = 3
        creditHour(3) = 3
        creditHour(4) = 12


        ' SelectedItem is an Object compared late-bound with "", so an unselected box (Nothing)
        ' compares equal to "" and sends control to the Else branch. And, unlike AndAlso,
        ' evaluates every comparison even after one fails.
        If ComboBox90.SelectedItem <> "" And ComboBox89.SelectedItem <> "" And ComboBox88.SelectedItem <> "" And ComboBox87.SelectedItem <> "" And ComboBox84.SelectedItem <> "" Then
            ' Slot i here must line up with creditHour(i) above, so reordering boxes means
            ' reordering credit hours too.
            gradePoint(0) = gr(ComboBox90)
            gradePoint(1) = gr(ComboBox89)
            gradePoint(2) = gr(ComboBox88)
            gradePoint(3) = gr(ComboBox87)
            gradePoint(4) = gr(ComboBox84)

            total = 0

            ' The upper bound 4 must match the last filled slot; a higher bound would add the zero
            ' defaults, which contribute nothing but hide a missing course.
            For i = 0 To 4
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            ' Integer / Integer with the / operator yields a Double, converted to Decimal on
            ' assignment; for grades 9, 8, 10, 7 and 9 the total is 27+24+30+21+108 = 210 and
            ' 210/24 = 8.75.
            result = total / totalCreditHour

            ' Decimal.Round to three places uses round-half-to-even; for a 230/27 result of
            ' 8.5185… the message shows 8.519.
            MsgBox("GPA......  " & Decimal.Round(result, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")

        Else
            ' Nothing is computed on this path, and the combo boxes keep whatever they held.
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If


    End Sub

    ''' <summary>
    ''' Nine-course list over 28 hours, reading ComboBox36 down to ComboBox28, the same boxes
    ''' Button13 blanks.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button14.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        ' Ten slots (0 to 9) exist; the loop below uses 0 to 8 only.
        Dim gradePoint(9) As Integer
        Dim creditHour(9) As Integer
        Dim totalCreditHour As Integer

        ' 4+4+3+3+4+4+2+2+2 = 28.
        totalCreditHour = 28

        creditHour(0) = 4
        creditHour(1) = 4
        creditHour(2) = 3
        creditHour(3) = 3
        creditHour(4) = 4
        creditHour(5) = 4
        creditHour(6) = 2
        creditHour(7) = 2
        creditHour(8) = 2

        If ComboBox36.SelectedItem <> "" And ComboBox35.SelectedItem <> "" And ComboBox34.SelectedItem <> "" And ComboBox33.SelectedItem <> "" And ComboBox32.SelectedItem <> "" And ComboBox31.SelectedItem <> "" And ComboBox30.SelectedItem <> "" And ComboBox29.SelectedItem <> "" And ComboBox28.SelectedItem <> "" Then
            gradePoint(0) = gr(ComboBox36)
            gradePoint(1) = gr(ComboBox35)
            gradePoint(2) = gr(ComboBox34)
            gradePoint(3) = gr(ComboBox33)
            gradePoint(4) = gr(ComboBox32)
            gradePoint(5) = gr(ComboBox31)
            gradePoint(6) = gr(ComboBox30)
            gradePoint(7) = gr(ComboBox29)
            gradePoint(8) = gr(ComboBox28)

            total = 0

            For i = 0 To 8
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            ' With every grade point 8 the total is 8×28 = 224, and 224/28 = 8.
            result = total / totalCreditHour

            ' Unlike the other calculation handlers, this one labels the result CGCP out of 10 and
            ' uses its own title.
            MsgBox("CGCP is " & Decimal.Round(result, 3) & " / 10", MsgBoxStyle.Information, "CGCP Results2")

        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If

    End Sub

    ''' <summary>
    ''' Nine-course list over 27 hours (4+3+4+3+4+3+2+2+2), reading ComboBox45 down to ComboBox37.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        Dim gradePoint(9) As Integer
        Dim creditHour(9) As Integer
        Dim totalCreditHour As Integer

        totalCreditHour = 27

        creditHour(0) = 4
        creditHour(1) = 3
        creditHour(2) = 4
        creditHour(3) = 3
        creditHour(4) = 4
        creditHour(5) = 3
        creditHour(6) = 2
        creditHour(7) = 2
        creditHour(8) = 2

        ' Boxes are mapped to slots from the highest number down, so ComboBox45 is slot 0 and
        ' ComboBox37 is slot 8.
        If ComboBox45.SelectedItem <> "" And ComboBox44.SelectedItem <> "" And ComboBox43.SelectedItem <> "" And ComboBox42.SelectedItem <> "" And ComboBox41.SelectedItem <> "" And ComboBox40.SelectedItem <> "" And ComboBox39.SelectedItem <> "" And ComboBox38.SelectedItem <> "" And ComboBox37.SelectedItem <> "" Then
            gradePoint(0) = gr(ComboBox45)
            gradePoint(1) = gr(ComboBox44)
            gradePoint(2) = gr(ComboBox43)
            gradePoint(3) = gr(ComboBox42)
            gradePoint(4) = gr(ComboBox41)
            gradePoint(5) = gr(ComboBox40)
            gradePoint(6) = gr(ComboBox39)
            gradePoint(7) = gr(ComboBox38)
            gradePoint(8) = gr(ComboBox37)

            total = 0

            For i = 0 To 8
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            ' If every grade point is 9, the total is 9×27 = 243, and 243/27 gives exactly 9.
            result = total / totalCreditHour

            MsgBox("GPA......  " & Decimal.Round(result, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")

        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If

    End Sub

    ''' <summary>
    ''' Same 27-hour total as Button17, but the 3- and 4-hour courses fall in different slots
    ''' (4+4+3+4+3+3+2+2+2).
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button20.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        Dim gradePoint(9) As Integer
        Dim creditHour(9) As Integer
        Dim totalCreditHour As Integer

        totalCreditHour = 27

        creditHour(0) = 4
        creditHour(1) = 4
        creditHour(2) = 3
        creditHour(3) = 4
        creditHour(4) = 3
        creditHour(5) = 3
        creditHour(6) = 2
        creditHour(7) = 2
        creditHour(8) = 2

        If ComboBox54.SelectedItem <> "" And ComboBox53.SelectedItem <> "" And ComboBox52.SelectedItem <> "" And ComboBox51.SelectedItem <> "" And ComboBox50.SelectedItem <> "" And ComboBox49.SelectedItem <> "" And ComboBox48.SelectedItem <> "" And ComboBox47.SelectedItem <> "" And ComboBox46.SelectedItem <> "" Then
            gradePoint(0) = gr(ComboBox54)
            gradePoint(1) = gr(ComboBox53)
            gradePoint(2) = gr(ComboBox52)
            gradePoint(3) = gr(ComboBox51)
            gradePoint(4) = gr(ComboBox50)
            gradePoint(5) = gr(ComboBox49)
            gradePoint(6) = gr(ComboBox48)
            gradePoint(7) = gr(ComboBox47)
            gradePoint(8) = gr(ComboBox46)

            total = 0

            ' Each product weights a grade by its hours, so a 4-hour course moves the average
            ' twice as much as a 2-hour one.
            For i = 0 To 8
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            result = total / totalCreditHour

            MsgBox("GPA......  " & Decimal.Round(result, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")

        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If

    End Sub

    ''' <summary>
    ''' Nine-course list over 27 hours (4+3+3+3+4+4+2+2+2), reading ComboBox63 down to ComboBox55.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button23.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        Dim gradePoint(9) As Integer
        Dim creditHour(9) As Integer
        Dim totalCreditHour As Integer

        totalCreditHour = 27

        creditHour(0) = 4
        creditHour(1) = 3
        creditHour(2) = 3
        creditHour(3) = 3
        creditHour(4) = 4
        creditHour(5) = 4
        creditHour(6) = 2
        creditHour(7) = 2
        creditHour(8) = 2

        If ComboBox63.SelectedItem <> "" And ComboBox62.SelectedItem <> "" And ComboBox61.SelectedItem <> "" And ComboBox60.SelectedItem <> "" And ComboBox59.SelectedItem <> "" And ComboBox58.SelectedItem <> "" And ComboBox57.SelectedItem <> "" And ComboBox56.SelectedItem <> "" And ComboBox55.SelectedItem <> "" Then
            gradePoint(0) = gr(ComboBox63)
            gradePoint(1) = gr(ComboBox62)
            gradePoint(2) = gr(ComboBox61)
            gradePoint(3) = gr(ComboBox60)
            gradePoint(4) = gr(ComboBox59)
            gradePoint(5) = gr(ComboBox58)
            gradePoint(6) = gr(ComboBox57)
            gradePoint(7) = gr(ComboBox56)
            gradePoint(8) = gr(ComboBox55)

            total = 0

            For i = 0 To 8
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            ' The division uses the fixed 27 rather than summing creditHour at run time, so the
            ' two must stay in step.
            result = total / totalCreditHour

            MsgBox("GPA......  " & Decimal.Round(result, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")

        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If

    End Sub

    ''' <summary>
    ''' Nine-course list over 27 hours (4+4+3+3+4+3+2+2+2), reading ComboBox72 down to ComboBox64.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button26.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        Dim gradePoint(9) As Integer
        Dim creditHour(9) As Integer
        Dim totalCreditHour As Integer

        totalCreditHour = 27

        creditHour(0) = 4
        creditHour(1) = 4
        creditHour(2) = 3
        creditHour(3) = 3
        creditHour(4) = 4
        creditHour(5) = 3
        creditHour(6) = 2
        creditHour(7) = 2
        creditHour(8) = 2

        If ComboBox72.SelectedItem <> "" And ComboBox71.SelectedItem <> "" And ComboBox70.SelectedItem <> "" And ComboBox69.SelectedItem <> "" And ComboBox68.SelectedItem <> "" And ComboBox67.SelectedItem <> "" And ComboBox66.SelectedItem <> "" And ComboBox65.SelectedItem <> "" And ComboBox64.SelectedItem <> "" Then
            gradePoint(0) = gr(ComboBox72)
            gradePoint(1) = gr(ComboBox71)
            gradePoint(2) = gr(ComboBox70)
            gradePoint(3) = gr(ComboBox69)
            gradePoint(4) = gr(ComboBox68)
            gradePoint(5) = gr(ComboBox67)
            gradePoint(6) = gr(ComboBox66)
            gradePoint(7) = gr(ComboBox65)
            gradePoint(8) = gr(ComboBox64)

            total = 0

            For i = 0 To 8
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            ' The result is not stored anywhere; it exists only in the message box shown next.
            result = total / totalCreditHour

            MsgBox("GPA......  " & Decimal.Round(result, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")

        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If

    End Sub

    ''' <summary>
    ''' Nine-course list over 25 hours (4+3+3+3+3+3+2+2+2), reading ComboBox81 down to ComboBox73.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button29.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        Dim gradePoint(9) As Integer
        Dim creditHour(9) As Integer
        Dim totalCreditHour As Integer

        totalCreditHour = 25

        creditHour(0) = 4
        creditHour(1) = 3
        creditHour(2) = 3
        creditHour(3) = 3
        creditHour(4) = 3
        creditHour(5) = 3
        creditHour(6) = 2
        creditHour(7) = 2
        creditHour(8) = 2

        If ComboBox81.SelectedItem <> "" And ComboBox80.SelectedItem <> "" And ComboBox79.SelectedItem <> "" And ComboBox78.SelectedItem <> "" And ComboBox77.SelectedItem <> "" And ComboBox76.SelectedItem <> "" And ComboBox75.SelectedItem <> "" And ComboBox74.SelectedItem <> "" And ComboBox73.SelectedItem <> "" Then
            gradePoint(0) = gr(ComboBox81)
            gradePoint(1) = gr(ComboBox80)
            gradePoint(2) = gr(ComboBox79)
            gradePoint(3) = gr(ComboBox78)
            gradePoint(4) = gr(ComboBox77)
            gradePoint(5) = gr(ComboBox76)
            gradePoint(6) = gr(ComboBox75)
            gradePoint(7) = gr(ComboBox74)
            gradePoint(8) = gr(ComboBox73)

            total = 0

            For i = 0 To 8
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            ' Grade point 10 in slot 0, 8 in slots 1 to 5 and 7 in slots 6 to 8 give 40+120+42 =
            ' 202, and 202/25 = 8.08.
            result = total / totalCreditHour

            MsgBox("GPA......  " & Decimal.Round(result, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")

        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If

    End Sub

    ''' <summary>
    ''' Blanks the Text of the nine boxes read by Button14; the calculation handlers test
    ''' SelectedItem, not Text.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button13.Click

        ComboBox36.Text = ""
        ComboBox35.Text = ""
        ComboBox34.Text = ""
        ComboBox33.Text = ""
        ComboBox32.Text = ""
        ComboBox31.Text = ""
        ComboBox30.Text = ""
        ComboBox29.Text = ""
        ComboBox28.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the boxes read by Button17.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click

        ComboBox45.Text = ""
        ComboBox44.Text = ""
        ComboBox43.Text = ""
        ComboBox42.Text = ""
        ComboBox41.Text = ""
        ComboBox40.Text = ""
        ComboBox39.Text = ""
        ComboBox38.Text = ""
        ComboBox37.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the boxes read by Button20.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button19.Click

        ComboBox54.Text = ""
        ComboBox53.Text = ""
        ComboBox52.Text = ""
        ComboBox51.Text = ""
        ComboBox50.Text = ""
        ComboBox49.Text = ""
        ComboBox48.Text = ""
        ComboBox47.Text = ""
        ComboBox46.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the boxes read by Button23.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button22.Click

        ComboBox63.Text = ""
        ComboBox62.Text = ""
        ComboBox61.Text = ""
        ComboBox60.Text = ""
        ComboBox59.Text = ""
        ComboBox58.Text = ""
        ComboBox57.Text = ""
        ComboBox56.Text = ""
        ComboBox55.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the boxes read by Button26.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button25.Click

        ComboBox72.Text = ""
        ComboBox71.Text = ""
        ComboBox70.Text = ""
        ComboBox69.Text = ""
        ComboBox68.Text = ""
        ComboBox67.Text = ""
        ComboBox66.Text = ""
        ComboBox65.Text = ""
        ComboBox64.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the boxes read by Button29.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button28.Click

        ComboBox81.Text = ""
        ComboBox80.Text = ""
        ComboBox79.Text = ""
        ComboBox78.Text = ""
        ComboBox77.Text = ""
        ComboBox76.Text = ""
        ComboBox75.Text = ""
        ComboBox74.Text = ""
        ComboBox73.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the five boxes read by Button32.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button31.Click

        ComboBox90.Text = ""
        ComboBox89.Text = ""
        ComboBox88.Text = ""
        ComboBox87.Text = ""
        ComboBox84.Text = ""

    End Sub

    ''' <summary>
    ''' The End statement stops the whole program at once, so form closing events and object cleanup
    ''' do not run.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button12.Click

        End

    End Sub

    ''' <summary>
    ''' Same immediate termination as Button12, placed with another course group.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click

        End

    End Sub

    Private Sub Button18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button18.Click

        End

    End Sub

    Private Sub Button21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button21.Click

        End

    End Sub

    Private Sub Button24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button24.Click

        End

    End Sub

    Private Sub Button27_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button27.Click

        End

    End Sub

    ''' <summary>
    ''' Same immediate termination as the other exit handlers.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button30.Click

        End

    End Sub

    ''' <summary>
    ''' Eight-course list over 27 hours (4+4+3+3+5+4+2+2), the only one with a 5-hour course.
    ''' </summary>
    Private Sub Button68_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button68.Click

        Dim i As Integer
        Dim total, temp As Integer
        Dim result As Decimal
        ' Nine slots (0 to 8) are declared; the loop uses 0 to 7.
        Dim gradePoint(8) As Integer
        Dim creditHour(8) As Integer
        Dim totalCreditHour As Integer

        totalCreditHour = 27

        creditHour(0) = 4
        creditHour(1) = 4
        creditHour(2) = 3
        creditHour(3) = 3
        creditHour(4) = 5
        creditHour(5) = 4
        creditHour(6) = 2
        creditHour(7) = 2


        ' Eight boxes, ComboBox198 down to ComboBox191, map to slots 0 to 7.
        If ComboBox198.SelectedItem <> "" And ComboBox197.SelectedItem <> "" And ComboBox196.SelectedItem <> "" And ComboBox195.SelectedItem <> "" And ComboBox194.SelectedItem <> "" And ComboBox193.SelectedItem <> "" And ComboBox192.SelectedItem <> "" And ComboBox191.SelectedItem <> "" Then
            gradePoint(0) = gr(ComboBox198)
            gradePoint(1) = gr(ComboBox197)
            gradePoint(2) = gr(ComboBox196)
            gradePoint(3) = gr(ComboBox195)
            gradePoint(4) = gr(ComboBox194)
            gradePoint(5) = gr(ComboBox193)
            gradePoint(6) = gr(ComboBox192)
            gradePoint(7) = gr(ComboBox191)

            total = 0

            ' The bound 7 matches the eight filled slots of this list, unlike the 8 used by the
            ' nine-course handlers.
            For i = 0 To 7
                temp = gradePoint(i) * creditHour(i)
                total = total + temp
            Next

            ' If every grade point is 10, the total is 270, and 270/27 = 10.
            result = total / totalCreditHour

            MsgBox("GPA......  " & Decimal.Round(result, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")

        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If


    End Sub
End Class
