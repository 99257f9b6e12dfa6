' Computes a credit-weighted grade average for several fixed groups of subjects, with one Click
' handler per group. Each handler fills a local credit table and refuses to compute unless every
' combo box in its group has a selection. It then turns each selection into a number through gr
' and sums grade times credit. That sum is divided by a constant equal to the group's total
' credits, rounded to three places and shown in a message box. The handlers share no state except
' the form's combo boxes and gr, so they can run in any order and any number of times.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a nine-subject group whose credits total 28; ComboBox351 down to ComboBox343 map, in
    ''' that order, to credit(0) through credit(8).
    ''' </summary>
    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        ' An upper bound of 9 gives each array ten elements; only indexes 0 to 8 are filled and
        ' read, and index 9 stays 0.
        Dim fixgrade(9) As Integer
        Dim credit(9) As Integer
        Dim SGPA As Decimal
        ' Must equal the sum of credit(0..8), 4+4+3+3+4+4+2+2+2 = 28, so that equal grades on
        ' every subject give back that same grade; changing a credit without updating this total
        ' skews the result.
        Dim CRE As Integer = 28
        Dim i As Integer


        credit(0) = 4
        credit(1) = 4
        credit(2) = 3
        credit(3) = 3
        credit(4) = 4
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2


        ' An unselected box has SelectedItem Nothing, which VB's late-bound comparison treats as
        ' equal to the empty string, so this test fails unless all nine boxes have a choice. And,
        ' unlike AndAlso, evaluates every test, which is harmless here because the reads have no
        ' side effects.
        If ComboBox351.SelectedItem <> "" And ComboBox350.SelectedItem <> "" And ComboBox349.SelectedItem <> "" And ComboBox348.SelectedItem <> "" And ComboBox347.SelectedItem <> "" And ComboBox346.SelectedItem <> "" And ComboBox345.SelectedItem <> "" And ComboBox344.SelectedItem <> "" And ComboBox343.SelectedItem <> "" Then

            ' Each position must pair with the credit at the same index; reordering these lines
            ' without reordering the credits attaches grades to the wrong weights.
            fixgrade(0) = gr(ComboBox351)
            fixgrade(1) = gr(ComboBox350)
            fixgrade(2) = gr(ComboBox349)
            fixgrade(3) = gr(ComboBox348)
            fixgrade(4) = gr(ComboBox347)
            fixgrade(5) = gr(ComboBox346)
            fixgrade(6) = gr(ComboBox345)
            fixgrade(7) = gr(ComboBox344)
            fixgrade(8) = gr(ComboBox343)

            Dim CH As Integer = 0
            ' Runs from 0 to 8 inclusive, covering exactly the nine filled entries.
            For i = 0 To 9 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            ' Integer divided by Integer with / yields a Double, which is converted to Decimal on
            ' assignment; with every grade equal to g, CH = 28g and the result is exactly g.
            SGPA = (CH / CRE)

            ' Decimal.Round with no mode rounds half to even at the third decimal place; the
            ' result is then concatenated as text into the message.
            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            ' Shown when any box is blank; no partial average is computed.
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If


    End Sub

    ''' <summary>
    ''' Same procedure for another nine-subject group whose credits total 26, read from ComboBox360
    ''' down to ComboBox352.
    ''' </summary>
    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        Dim fixgrade(9) As Integer
        Dim credit(9) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 26
        Dim i As Integer


        credit(0) = 4
        credit(1) = 3
        credit(2) = 3
        credit(3) = 3
        credit(4) = 4
        credit(5) = 3
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2


        If ComboBox360.SelectedItem <> "" And ComboBox359.SelectedItem <> "" And ComboBox358.SelectedItem <> "" And ComboBox357.SelectedItem <> "" And ComboBox356.SelectedItem <> "" And ComboBox355.SelectedItem <> "" And ComboBox354.SelectedItem <> "" And ComboBox353.SelectedItem <> "" And ComboBox352.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox360)
            fixgrade(1) = gr(ComboBox359)
            fixgrade(2) = gr(ComboBox358)
            fixgrade(3) = gr(ComboBox357)
            fixgrade(4) = gr(ComboBox356)
            fixgrade(5) = gr(ComboBox355)
            fixgrade(6) = gr(ComboBox354)
            fixgrade(7) = gr(ComboBox353)
            fixgrade(8) = gr(ComboBox352)

            Dim CH As Integer = 0
            For i = 0 To 9 - 1

                ' Example: if gr gives 9 for ComboBox360 (credit 4) and 8 for the other boxes (22
                ' credits), CH = 36 + 176 = 212.
                CH = CH + (fixgrade(i) * credit(i))
            Next

            ' With CH = 212, the quotient is 212 / 26 = 8.153846..., which the next line rounds to
            ' 8.154.
            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Nine-subject group totalling 28, with its four 4-credit subjects first; grades come from
    ''' ComboBox369 down to ComboBox361.
    ''' </summary>
    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        Dim fixgrade(9) As Integer
        Dim credit(9) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 28
        Dim i As Integer


        credit(0) = 4
        credit(1) = 4
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 3
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2


        If ComboBox369.SelectedItem <> "" And ComboBox368.SelectedItem <> "" And ComboBox367.SelectedItem <> "" And ComboBox366.SelectedItem <> "" And ComboBox365.SelectedItem <> "" And ComboBox364.SelectedItem <> "" And ComboBox363.SelectedItem <> "" And ComboBox362.SelectedItem <> "" And ComboBox361.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox369)
            fixgrade(1) = gr(ComboBox368)
            fixgrade(2) = gr(ComboBox367)
            fixgrade(3) = gr(ComboBox366)
            fixgrade(4) = gr(ComboBox365)
            fixgrade(5) = gr(ComboBox364)
            fixgrade(6) = gr(ComboBox363)
            fixgrade(7) = gr(ComboBox362)
            fixgrade(8) = gr(ComboBox361)

            Dim CH As Integer = 0
            For i = 0 To 9 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Totals 25 from one 4-credit, five 3-credit and three 2-credit subjects; grades come from
    ''' ComboBox378 down to ComboBox370.
    ''' </summary>
    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        Dim fixgrade(9) As Integer
        Dim credit(9) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 25
        Dim i As Integer


        credit(0) = 4
        credit(1) = 3
        credit(2) = 3
        credit(3) = 3
        credit(4) = 3
        credit(5) = 3
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2


        If ComboBox378.SelectedItem <> "" And ComboBox377.SelectedItem <> "" And ComboBox376.SelectedItem <> "" And ComboBox375.SelectedItem <> "" And ComboBox374.SelectedItem <> "" And ComboBox373.SelectedItem <> "" And ComboBox372.SelectedItem <> "" And ComboBox371.SelectedItem <> "" And ComboBox370.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox378)
            fixgrade(1) = gr(ComboBox377)
            fixgrade(2) = gr(ComboBox376)
            fixgrade(3) = gr(ComboBox375)
            fixgrade(4) = gr(ComboBox374)
            fixgrade(5) = gr(ComboBox373)
            fixgrade(6) = gr(ComboBox372)
            fixgrade(7) = gr(ComboBox371)
            fixgrade(8) = gr(ComboBox370)

            Dim CH As Integer = 0
            For i = 0 To 9 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Totals 26, with grades from ComboBox387 down to ComboBox379; here the 4-credit subjects sit
    ''' at indexes 2 and 3.
    ''' </summary>
    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        Dim fixgrade(9) As Integer
        Dim credit(9) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 26
        Dim i As Integer


        credit(0) = 3
        credit(1) = 3
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 3
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2


        If ComboBox387.SelectedItem <> "" And ComboBox386.SelectedItem <> "" And ComboBox385.SelectedItem <> "" And ComboBox384.SelectedItem <> "" And ComboBox383.SelectedItem <> "" And ComboBox382.SelectedItem <> "" And ComboBox381.SelectedItem <> "" And ComboBox380.SelectedItem <> "" And ComboBox379.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox387)
            fixgrade(1) = gr(ComboBox386)
            fixgrade(2) = gr(ComboBox385)
            fixgrade(3) = gr(ComboBox384)
            fixgrade(4) = gr(ComboBox383)
            fixgrade(5) = gr(ComboBox382)
            fixgrade(6) = gr(ComboBox381)
            fixgrade(7) = gr(ComboBox380)
            fixgrade(8) = gr(ComboBox379)

            Dim CH As Integer = 0
            For i = 0 To 9 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Totals 27 (3+3+4+3+4+4+2+2+2), with grades from ComboBox396 down to ComboBox388.
    ''' </summary>
    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        Dim fixgrade(9) As Integer
        Dim credit(9) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 27
        Dim i As Integer


        credit(0) = 3
        credit(1) = 3
        credit(2) = 4
        credit(3) = 3
        credit(4) = 4
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2


        If ComboBox396.SelectedItem <> "" And ComboBox395.SelectedItem <> "" And ComboBox394.SelectedItem <> "" And ComboBox393.SelectedItem <> "" And ComboBox392.SelectedItem <> "" And ComboBox391.SelectedItem <> "" And ComboBox390.SelectedItem <> "" And ComboBox389.SelectedItem <> "" And ComboBox388.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox396)
            fixgrade(1) = gr(ComboBox395)
            fixgrade(2) = gr(ComboBox394)
            fixgrade(3) = gr(ComboBox393)
            fixgrade(4) = gr(ComboBox392)
            fixgrade(5) = gr(ComboBox391)
            fixgrade(6) = gr(ComboBox390)
            fixgrade(7) = gr(ComboBox389)
            fixgrade(8) = gr(ComboBox388)

            Dim CH As Integer = 0
            For i = 0 To 9 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Five-subject group totalling 25; the check and the reads use ComboBox405, 404, 403, 402 and
    ''' 399, so ComboBox401 and ComboBox400 take no part in this result.
    ''' </summary>
    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        ' An upper bound of 5 gives six slots, of which indexes 0 to 4 are used.
        Dim fixgrade(5) As Integer
        Dim credit(5) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 25
        Dim i As Integer


        credit(0) = 3
        credit(1) = 4
        credit(2) = 3
        credit(3) = 3
        ' This subject carries 12 of the 25 credits, so a one-point change in its grade moves the
        ' average by 12/25 = 0.48, against 0.12 for a 3-credit subject.
        credit(4) = 12


        If ComboBox405.SelectedItem <> "" And ComboBox404.SelectedItem <> "" And ComboBox403.SelectedItem <> "" And ComboBox402.SelectedItem <> "" And ComboBox399.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox405)
            fixgrade(1) = gr(ComboBox404)
            fixgrade(2) = gr(ComboBox403)
            fixgrade(3) = gr(ComboBox402)
            fixgrade(4) = gr(ComboBox399)

            Dim CH As Integer = 0
            ' The loop bound must track the subject count: 5 here, so the loop stops at index 4.
            For i = 0 To 5 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Eight-subject group totalling 27 (4+4+3+3+5+4+2+2), with grades from ComboBox414 down to
    ''' ComboBox407; the arrays have nine slots, of which 0 to 7 are used.
    ''' </summary>
    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        Dim fixgrade(8) As Integer
        Dim credit(8) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 27
        Dim i As Integer


        credit(0) = 4
        credit(1) = 4
        credit(2) = 3
        credit(3) = 3
        credit(4) = 5
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2


        If ComboBox414.SelectedItem <> "" And ComboBox413.SelectedItem <> "" And ComboBox412.SelectedItem <> "" And ComboBox411.SelectedItem <> "" And ComboBox410.SelectedItem <> "" And ComboBox409.SelectedItem <> "" And ComboBox408.SelectedItem <> "" And ComboBox407.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox414)
            fixgrade(1) = gr(ComboBox413)
            fixgrade(2) = gr(ComboBox412)
            fixgrade(3) = gr(ComboBox411)
            fixgrade(4) = gr(ComboBox410)
            fixgrade(5) = gr(ComboBox409)
            fixgrade(6) = gr(ComboBox408)
            fixgrade(7) = gr(ComboBox407)

            Dim CH As Integer = 0
            ' Runs from 0 to 7 inclusive; adding a subject means changing the array size, the
            ' credit entries, the combo check, CRE and this bound together.
            For i = 0 To 8 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Credits and total match the Button119 group exactly (28); only the combo boxes differ,
    ''' ComboBox423 down to ComboBox415.
    ''' </summary>
    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        Dim fixgrade(9) As Integer
        Dim credit(9) As Integer
        Dim SGPA As Decimal
        Dim CRE As Integer = 28
        Dim i As Integer


        credit(0) = 4
        credit(1) = 4
        credit(2) = 3
        credit(3) = 3
        credit(4) = 4
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2


        If ComboBox423.SelectedItem <> "" And ComboBox422.SelectedItem <> "" And ComboBox421.SelectedItem <> "" And ComboBox420.SelectedItem <> "" And ComboBox419.SelectedItem <> "" And ComboBox418.SelectedItem <> "" And ComboBox417.SelectedItem <> "" And ComboBox416.SelectedItem <> "" And ComboBox415.SelectedItem <> "" Then

            fixgrade(0) = gr(ComboBox423)
            fixgrade(1) = gr(ComboBox422)
            fixgrade(2) = gr(ComboBox421)
            fixgrade(3) = gr(ComboBox420)
            fixgrade(4) = gr(ComboBox419)
            fixgrade(5) = gr(ComboBox418)
            fixgrade(6) = gr(ComboBox417)
            fixgrade(7) = gr(ComboBox416)
            fixgrade(8) = gr(ComboBox415)

            Dim CH As Integer = 0
            For i = 0 To 9 - 1

                CH = CH + (fixgrade(i) * credit(i))
            Next

            ' Example: if gr gives 7 for all nine boxes, CH = 7 × 28 = 196 and 196 / 28 = 7.
            SGPA = (CH / CRE)

            MsgBox("GPA......  " & Decimal.Round(SGPA, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub
End Class
