' Each click handler on this part of Form1 computes a credit-weighted average for one fixed group
' of grade combo boxes and shows it in a message box. A handler first fills a local credit table,
' then checks that every combo box in its group has a selection. Only then does it pass each box
' to gr and store the result in a GPA slot whose index matches the credit slot. It multiplies each
' value by its credit, sums the products, and divides by the total credits. No state is shared
' between handlers or kept between clicks, so each result depends only on the boxes read on that
' click.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Averages eight subjects with credits 4, 4, 3, 3, 5, 4, 2, 2 taken from ComboBox486 down to
    ''' ComboBox479.
    ''' </summary>
    Private Sub Button163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button163.Click
        Dim cgpa As Decimal
        ' VB array bounds are upper indices, so GPA(8) holds nine entries; this handler fills and
        ' reads only indices 0 to 7.
        Dim GPA(8), credit(8) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        ' The divisor is hard-coded and must equal the sum of the credit entries below
        ' (4+4+3+3+5+4+2+2 = 27); if a credit changes, this total must change with it or the
        ' average is skewed.
        credit_sum = 27
        credit(0) = 4
        credit(1) = 4
        credit(2) = 3
        credit(3) = 3
        credit(4) = 5
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        ' Under late binding an unselected box gives Nothing, which compares equal to "" as a
        ' string, so an empty box fails this check; And (not AndAlso) evaluates every comparison
        ' even after one fails.
        If ComboBox486.SelectedItem <> "" And ComboBox485.SelectedItem <> "" And ComboBox484.SelectedItem <> "" And ComboBox483.SelectedItem <> "" And ComboBox482.SelectedItem <> "" And ComboBox481.SelectedItem <> "" And ComboBox480.SelectedItem <> "" And ComboBox479.SelectedItem <> "" Then
            ' Each combo box is paired with the credit at the same index, so the order of these
            ' lines decides which credit weight each grade receives.
            GPA(0) = gr(ComboBox486)
            GPA(1) = gr(ComboBox485)
            GPA(2) = gr(ComboBox484)
            GPA(3) = gr(ComboBox483)
            GPA(4) = gr(ComboBox482)
            GPA(5) = gr(ComboBox481)
            GPA(6) = gr(ComboBox480)
            GPA(7) = gr(ComboBox479)

            sum = 0
            For st1 = 0 To 7
                ' Builds the weighted total, for example grades 10, 9, 8, 7, 10, 9, 8, 7 give
                ' 40+36+24+21+50+36+16+14 = 237.
                sum = sum + (GPA(st1) * credit(st1))
            Next
            ' The / operator returns a Double even for two Integers, so the fraction is kept
            ' before it is stored in the Decimal: 237 / 27 = 8.7777...
            cgpa = sum / credit_sum
            ' Decimal.Round with only a digit count uses round-half-to-even, here 8.7777...
            ' becomes 8.778.
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            ' No partial result is shown; the user must fill every box in the group and click
            ' again.
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Averages nine subjects with credits 4, 4, 4, 4, 3, 4, 2, 2, 2 from ComboBox495 down to
    ''' ComboBox487.
    ''' </summary>
    Private Sub Button166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button166.Click
        Dim cgpa As Decimal
        Dim GPA(9), credit(9) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        ' 4+4+4+4+3+4+2+2+2 = 29, which must stay in step with the nine credit entries.
        credit_sum = 29
        credit(0) = 4
        credit(1) = 4
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2
        ' All nine boxes must have a selection; a single empty one sends control to the error
        ' message.
        If ComboBox495.SelectedItem <> "" And ComboBox494.SelectedItem <> "" And ComboBox493.SelectedItem <> "" And ComboBox492.SelectedItem <> "" And ComboBox491.SelectedItem <> "" And ComboBox490.SelectedItem <> "" And ComboBox489.SelectedItem <> "" And ComboBox488.SelectedItem <> "" And ComboBox487.SelectedItem <> "" Then
            GPA(0) = gr(ComboBox495)
            GPA(1) = gr(ComboBox494)
            GPA(2) = gr(ComboBox493)
            GPA(3) = gr(ComboBox492)
            GPA(4) = gr(ComboBox491)
            GPA(5) = gr(ComboBox490)
            GPA(6) = gr(ComboBox489)
            GPA(7) = gr(ComboBox488)
            GPA(8) = gr(ComboBox487)

            sum = 0
            ' The loop bound 8 covers the nine filled slots, matching the nine credit entries.
            For st1 = 0 To 8
                sum = sum + (GPA(st1) * credit(st1))
            Next
            ' For example all grades 8 except 10 on the 3-credit subject give (26×8 + 3×10) / 29 =
            ' 238 / 29 = 8.2068..., shown as 8.207.
            cgpa = sum / credit_sum
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same nine-subject credit table as Button166_Click, applied to ComboBox504 down to
    ''' ComboBox496.
    ''' </summary>
    Private Sub Button169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button169.Click
        Dim cgpa As Decimal
        Dim GPA(9), credit(9) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        credit_sum = 29
        credit(0) = 4
        credit(1) = 4
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2
        If ComboBox504.SelectedItem <> "" And ComboBox503.SelectedItem <> "" And ComboBox502.SelectedItem <> "" And ComboBox501.SelectedItem <> "" And ComboBox500.SelectedItem <> "" And ComboBox499.SelectedItem <> "" And ComboBox498.SelectedItem <> "" And ComboBox497.SelectedItem <> "" And ComboBox496.SelectedItem <> "" Then
            GPA(0) = gr(ComboBox504)
            GPA(1) = gr(ComboBox503)
            GPA(2) = gr(ComboBox502)
            GPA(3) = gr(ComboBox501)
            GPA(4) = gr(ComboBox500)
            GPA(5) = gr(ComboBox499)
            GPA(6) = gr(ComboBox498)
            GPA(7) = gr(ComboBox497)
            GPA(8) = gr(ComboBox496)

            sum = 0
            For st1 = 0 To 8
                sum = sum + (GPA(st1) * credit(st1))
            Next
            cgpa = sum / credit_sum
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Same 29-credit calculation as Button166_Click, reading ComboBox513 down to ComboBox505.
    ''' </summary>
    Private Sub Button172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button172.Click
        Dim cgpa As Decimal
        Dim GPA(9), credit(9) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        credit_sum = 29
        credit(0) = 4
        credit(1) = 4
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2
        If ComboBox513.SelectedItem <> "" And ComboBox512.SelectedItem <> "" And ComboBox511.SelectedItem <> "" And ComboBox510.SelectedItem <> "" And ComboBox509.SelectedItem <> "" And ComboBox508.SelectedItem <> "" And ComboBox507.SelectedItem <> "" And ComboBox506.SelectedItem <> "" And ComboBox505.SelectedItem <> "" Then
            GPA(0) = gr(ComboBox513)
            GPA(1) = gr(ComboBox512)
            GPA(2) = gr(ComboBox511)
            GPA(3) = gr(ComboBox510)
            GPA(4) = gr(ComboBox509)
            GPA(5) = gr(ComboBox508)
            GPA(6) = gr(ComboBox507)
            GPA(7) = gr(ComboBox506)
            GPA(8) = gr(ComboBox505)

            sum = 0
            For st1 = 0 To 8
                sum = sum + (GPA(st1) * credit(st1))
            Next
            cgpa = sum / credit_sum
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Same 29-credit calculation as Button166_Click, reading ComboBox522 down to ComboBox514.
    ''' </summary>
    Private Sub Button175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button175.Click
        Dim cgpa As Decimal
        Dim GPA(9), credit(9) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        credit_sum = 29
        credit(0) = 4
        credit(1) = 4
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2
        If ComboBox522.SelectedItem <> "" And ComboBox521.SelectedItem <> "" And ComboBox520.SelectedItem <> "" And ComboBox519.SelectedItem <> "" And ComboBox518.SelectedItem <> "" And ComboBox517.SelectedItem <> "" And ComboBox516.SelectedItem <> "" And ComboBox515.SelectedItem <> "" And ComboBox514.SelectedItem <> "" Then
            GPA(0) = gr(ComboBox522)
            GPA(1) = gr(ComboBox521)
            GPA(2) = gr(ComboBox520)
            GPA(3) = gr(ComboBox519)
            GPA(4) = gr(ComboBox518)
            GPA(5) = gr(ComboBox517)
            GPA(6) = gr(ComboBox516)
            GPA(7) = gr(ComboBox515)
            GPA(8) = gr(ComboBox514)

            sum = 0
            For st1 = 0 To 8
                sum = sum + (GPA(st1) * credit(st1))
            Next
            cgpa = sum / credit_sum
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Same 29-credit calculation as Button166_Click, reading ComboBox531 down to ComboBox523.
    ''' </summary>
    Private Sub Button178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button178.Click
        Dim cgpa As Decimal
        Dim GPA(9), credit(9) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        credit_sum = 29
        credit(0) = 4
        credit(1) = 4
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2
        If ComboBox531.SelectedItem <> "" And ComboBox530.SelectedItem <> "" And ComboBox529.SelectedItem <> "" And ComboBox528.SelectedItem <> "" And ComboBox527.SelectedItem <> "" And ComboBox526.SelectedItem <> "" And ComboBox525.SelectedItem <> "" And ComboBox524.SelectedItem <> "" And ComboBox523.SelectedItem <> "" Then
            GPA(0) = gr(ComboBox531)
            GPA(1) = gr(ComboBox530)
            GPA(2) = gr(ComboBox529)
            GPA(3) = gr(ComboBox528)
            GPA(4) = gr(ComboBox527)
            GPA(5) = gr(ComboBox526)
            GPA(6) = gr(ComboBox525)
            GPA(7) = gr(ComboBox524)
            GPA(8) = gr(ComboBox523)

            sum = 0
            For st1 = 0 To 8
                sum = sum + (GPA(st1) * credit(st1))
            Next
            cgpa = sum / credit_sum
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Same 29-credit calculation as Button166_Click; its boxes run from ComboBox542 to ComboBox537
    ''' and then from ComboBox534 to ComboBox532.
    ''' </summary>
    Private Sub Button181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button181.Click
        Dim cgpa As Decimal
        Dim GPA(9), credit(9) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        credit_sum = 29
        credit(0) = 4
        credit(1) = 4
        credit(2) = 4
        credit(3) = 4
        credit(4) = 3
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        credit(8) = 2
        ' ComboBox535 and ComboBox536 take no part in this check or in the sum.
        If ComboBox542.SelectedItem <> "" And ComboBox541.SelectedItem <> "" And ComboBox540.SelectedItem <> "" And ComboBox539.SelectedItem <> "" And ComboBox538.SelectedItem <> "" And ComboBox537.SelectedItem <> "" And ComboBox534.SelectedItem <> "" And ComboBox533.SelectedItem <> "" And ComboBox532.SelectedItem <> "" Then
            GPA(0) = gr(ComboBox542)
            GPA(1) = gr(ComboBox541)
            GPA(2) = gr(ComboBox540)
            GPA(3) = gr(ComboBox539)
            GPA(4) = gr(ComboBox538)
            GPA(5) = gr(ComboBox537)
            ' From this index on, the credit weights 2, 2, 2 go to ComboBox534, ComboBox533 and
            ' ComboBox532.
            GPA(6) = gr(ComboBox534)
            GPA(7) = gr(ComboBox533)
            GPA(8) = gr(ComboBox532)

            sum = 0
            For st1 = 0 To 8
                sum = sum + (GPA(st1) * credit(st1))
            Next
            cgpa = sum / credit_sum
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Averages four subjects of 3 credits each; since the weights are equal, the result is the
    ''' plain mean of the four gr values.
    ''' </summary>
    Private Sub Button184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button184.Click
        Dim cgpa As Decimal
        Dim GPA(4), credit(4) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        ' 3+3+3+3 = 12, matching the four credit entries.
        credit_sum = 12
        credit(0) = 3
        credit(1) = 3
        credit(2) = 3
        credit(3) = 3
        ' The four boxes checked here are ComboBox549, ComboBox548, ComboBox547 and ComboBox543,
        ' the same boxes read below.
        If ComboBox549.SelectedItem <> "" And ComboBox548.SelectedItem <> "" And ComboBox547.SelectedItem <> "" And ComboBox543.SelectedItem <> "" Then
            GPA(0) = gr(ComboBox549)
            GPA(1) = gr(ComboBox548)
            GPA(2) = gr(ComboBox547)
            GPA(3) = gr(ComboBox543)

            sum = 0
            For st1 = 0 To 3
                sum = sum + (GPA(st1) * credit(st1))
            Next
            ' For example values 8, 9, 7, 10 give 34×3 = 102, and 102 / 12 = 8.5.
            cgpa = sum / credit_sum
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same eight-subject, 27-credit table as Button163_Click, applied to ComboBox558 down
    ''' to ComboBox551.
    ''' </summary>
    Private Sub Button187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button187.Click
        Dim cgpa As Decimal
        Dim GPA(8), credit(8) As Integer
        Dim st1 As Integer
        Dim sum As Integer
        Dim credit_sum As Integer
        credit_sum = 27
        credit(0) = 4
        credit(1) = 4
        credit(2) = 3
        credit(3) = 3
        credit(4) = 5
        credit(5) = 4
        credit(6) = 2
        credit(7) = 2
        If ComboBox558.SelectedItem <> "" And ComboBox557.SelectedItem <> "" And ComboBox556.SelectedItem <> "" And ComboBox555.SelectedItem <> "" And ComboBox554.SelectedItem <> "" And ComboBox553.SelectedItem <> "" And ComboBox552.SelectedItem <> "" And ComboBox551.SelectedItem <> "" Then
            ' As in the other handlers, the order of these eight lines maps each box to the credit
            ' at its index, so ComboBox554 carries the 5-credit weight.
            GPA(0) = gr(ComboBox558)
            GPA(1) = gr(ComboBox557)
            GPA(2) = gr(ComboBox556)
            GPA(3) = gr(ComboBox555)
            GPA(4) = gr(ComboBox554)
            GPA(5) = gr(ComboBox553)
            GPA(6) = gr(ComboBox552)
            GPA(7) = gr(ComboBox551)
            sum = 0
            For st1 = 0 To 7
                sum = sum + (GPA(st1) * credit(st1))
            Next
            ' The sum stays small (eight values times credits of at most 5), so the Integer total
            ' does not overflow.
            cgpa = sum / credit_sum
            ' The result is rounded to three decimals in the same way as in Button163_Click before
            ' being joined into the message text.
            MsgBox("GPA......  " & Decimal.Round(cgpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

End Class
