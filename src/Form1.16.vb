' Turns per-subject grade picks in groups of combo boxes into a credit-weighted average shown in a
' message box, blanks those groups on request, and ends the program. Each calculate handler fills
' a local credit table whose divisor cms equals the sum of its credits. It then passes every box
' through gr, multiplies each result by its credit, adds them up and divides by cms, so the figure
' shown is the weighted mean of the gr values. A handler computes only when every box in its group
' has a selection; otherwise it shows an error and changes nothing. Each group read here has a
' clear handler whose button number is one below that of its calculate button. No state is shared
' between handlers, since each click starts from fresh local arrays.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nine subjects with credits 4+4+3+3+4+4+2+2+2 = 28, which is the divisor cms; a changed
    ''' credit needs cms changed to the new total, or the result stops being a weighted mean.
    ''' </summary>
    Private Sub Button190_Click(sender As System.Object, e As System.EventArgs) Handles Button190.Click
        ' Dim grades(9) gives ten slots, 0 to 9, but only 0 to 8 are filled and summed, so slot 9
        ' stays 0 and never affects the result.
        Dim grades(9), credits(9) As Integer
        Dim total As Decimal
        Dim cms As Integer = 28
        credits(0) = 4
        credits(1) = 4
        credits(2) = 3
        credits(3) = 3
        credits(4) = 4
        credits(5) = 4
        credits(6) = 2
        credits(7) = 2
        credits(8) = 2


        ' Comparing SelectedItem, an Object, with "" treats an unselected box, whose SelectedItem
        ' is Nothing, as equal to "", so any empty box sends control to the error branch. And does
        ' not short-circuit, so all nine tests run on every click.
        If ComboBox567.SelectedItem <> "" And ComboBox566.SelectedItem <> "" And ComboBox565.SelectedItem <> "" And ComboBox564.SelectedItem <> "" And ComboBox563.SelectedItem <> "" And ComboBox562.SelectedItem <> "" And ComboBox561.SelectedItem <> "" And ComboBox560.SelectedItem <> "" And ComboBox559.SelectedItem <> "" Then
            ' Box order fixes the weighting: ComboBox567 pairs with credits(0) and so on down to
            ' ComboBox559 with credits(8), so swapping two of these lines moves a grade onto a
            ' different credit weight.
            grades(0) = gr(ComboBox567)
            grades(1) = gr(ComboBox566)
            grades(2) = gr(ComboBox565)
            grades(3) = gr(ComboBox564)
            grades(4) = gr(ComboBox563)
            grades(5) = gr(ComboBox562)
            grades(6) = gr(ComboBox561)
            grades(7) = gr(ComboBox560)
            grades(8) = gr(ComboBox559)


            ' sum is an Integer, so it holds the exact weighted total; for example, gr values all
            ' equal to 8 give 8 * 28 = 224.
            Dim sum As Integer = 0
            For i As Integer = 0 To 8
                sum = sum + grades(i) * credits(i)
            Next

            ' The / operator yields a Double, which is then stored in the Decimal total; with sum
            ' 250 this is 250 / 28 ≈ 8.92857.
            total = sum / cms
            ' Decimal.Round to three places uses round-half-to-even, so 8.92857 shows as 8.929,
            ' while an exact midpoint such as 8.9285 would show as 8.928; the trailing spaces only
            ' pad the message text.
            MsgBox("GPA......  " & Decimal.Round(total, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            ' The error branch leaves every box as it is, so the user can fill the empty ones and
            ' click again.
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If


    End Sub

    ''' <summary>
    ''' Same computation as Button190 over ComboBox576 down to ComboBox568, with credits
    ''' 4,3,3,4,4,4,3,2,2 whose total of 29 is cms.
    ''' </summary>
    Private Sub Button193_Click(sender As System.Object, e As System.EventArgs) Handles Button193.Click
        Dim grades(9), credits(9) As Integer
        Dim total As Decimal
        Dim cms As Integer = 29
        credits(0) = 4
        credits(1) = 3
        credits(2) = 3
        credits(3) = 4
        credits(4) = 4
        credits(5) = 4
        credits(6) = 3
        credits(7) = 2
        credits(8) = 2


        ' Same emptiness test as Button190; one unselected box among the nine is enough to reach
        ' the error message.
        If ComboBox576.SelectedItem <> "" And ComboBox575.SelectedItem <> "" And ComboBox574.SelectedItem <> "" And ComboBox573.SelectedItem <> "" And ComboBox572.SelectedItem <> "" And ComboBox571.SelectedItem <> "" And ComboBox570.SelectedItem <> "" And ComboBox569.SelectedItem <> "" And ComboBox568.SelectedItem <> "" Then
            grades(0) = gr(ComboBox576)
            grades(1) = gr(ComboBox575)
            grades(2) = gr(ComboBox574)
            grades(3) = gr(ComboBox573)
            grades(4) = gr(ComboBox572)
            grades(5) = gr(ComboBox571)
            grades(6) = gr(ComboBox570)
            grades(7) = gr(ComboBox569)
            grades(8) = gr(ComboBox568)


            Dim sum As Integer = 0
            For i As Integer = 0 To 8
                sum = sum + grades(i) * credits(i)
            Next

            ' Example: a weighted sum of 232 gives 232 / 29 = 8 exactly, which the message shows
            ' as 8.
            total = sum / cms
            MsgBox("GPA......  " & Decimal.Round(total, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub

    ''' <summary>
    ''' Same pattern over ComboBox585 down to ComboBox577, with credits 4,3,4,4,3,3,2,2,2 totaling
    ''' 27.
    ''' </summary>
    Private Sub Button196_Click(sender As System.Object, e As System.EventArgs) Handles Button196.Click
        Dim grades(9), credits(9) As Integer
        Dim total As Decimal
        Dim cms As Integer = 27
        credits(0) = 4
        credits(1) = 3
        credits(2) = 4
        credits(3) = 4
        credits(4) = 3
        credits(5) = 3
        credits(6) = 2
        credits(7) = 2
        credits(8) = 2

        If ComboBox585.SelectedItem <> "" And ComboBox584.SelectedItem <> "" And ComboBox583.SelectedItem <> "" And ComboBox582.SelectedItem <> "" And ComboBox581.SelectedItem <> "" And ComboBox580.SelectedItem <> "" And ComboBox579.SelectedItem <> "" And ComboBox578.SelectedItem <> "" And ComboBox577.SelectedItem <> "" Then
            ' ComboBox585 carries credits(0) = 4 and ComboBox577 carries credits(8) = 2, so the
            ' first box counts twice as much as the last.
            grades(0) = gr(ComboBox585)
            grades(1) = gr(ComboBox584)
            grades(2) = gr(ComboBox583)
            grades(3) = gr(ComboBox582)
            grades(4) = gr(ComboBox581)
            grades(5) = gr(ComboBox580)
            grades(6) = gr(ComboBox579)
            grades(7) = gr(ComboBox578)
            grades(8) = gr(ComboBox577)


            Dim sum As Integer = 0
            For i As Integer = 0 To 8
                sum = sum + grades(i) * credits(i)
            Next

            ' Example: a sum of 200 gives 200 / 27 ≈ 7.4074, shown as 7.407.
            total = sum / cms
            MsgBox("GPA......  " & Decimal.Round(total, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub

    ''' <summary>
    ''' Reads ComboBox603 down to ComboBox595 with credits 4,4,3,4,3,3,3,2,2 totaling 28, the same
    ''' divisor as Button190 but with a different spread of weights.
    ''' </summary>
    Private Sub Button202_Click(sender As System.Object, e As System.EventArgs) Handles Button202.Click
        Dim grades(9), credits(9) As Integer
        Dim total As Decimal
        Dim cms As Integer = 28
        credits(0) = 4
        credits(1) = 4
        credits(2) = 3
        credits(3) = 4
        credits(4) = 3
        credits(5) = 3
        credits(6) = 3
        credits(7) = 2
        credits(8) = 2

        If ComboBox603.SelectedItem <> "" And ComboBox602.SelectedItem <> "" And ComboBox601.SelectedItem <> "" And ComboBox600.SelectedItem <> "" And ComboBox599.SelectedItem <> "" And ComboBox598.SelectedItem <> "" And ComboBox597.SelectedItem <> "" And ComboBox596.SelectedItem <> "" And ComboBox595.SelectedItem <> "" Then
            grades(0) = gr(ComboBox603)
            grades(1) = gr(ComboBox602)
            grades(2) = gr(ComboBox601)
            grades(3) = gr(ComboBox600)
            grades(4) = gr(ComboBox599)
            grades(5) = gr(ComboBox598)
            grades(6) = gr(ComboBox597)
            grades(7) = gr(ComboBox596)
            grades(8) = gr(ComboBox595)


            Dim sum As Integer = 0
            For i As Integer = 0 To 8
                sum = sum + grades(i) * credits(i)
            Next

            ' Example: a sum of 238 gives 238 / 28 = 8.5, shown as 8.5.
            total = sum / cms
            MsgBox("GPA......  " & Decimal.Round(total, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub

    ''' <summary>
    ''' Reads ComboBox594 down to ComboBox586 with credits 3,4,4,3,3,3,2,2,2 totaling 26.
    ''' </summary>
    Private Sub Button199_Click(sender As System.Object, e As System.EventArgs) Handles Button199.Click
        Dim grades(9), credits(9) As Integer
        Dim total As Decimal
        Dim cms As Integer = 26
        credits(0) = 3
        credits(1) = 4
        credits(2) = 4
        credits(3) = 3
        credits(4) = 3
        credits(5) = 3
        credits(6) = 2
        credits(7) = 2
        credits(8) = 2

        If ComboBox594.SelectedItem <> "" And ComboBox593.SelectedItem <> "" And ComboBox592.SelectedItem <> "" And ComboBox591.SelectedItem <> "" And ComboBox590.SelectedItem <> "" And ComboBox589.SelectedItem <> "" And ComboBox588.SelectedItem <> "" And ComboBox587.SelectedItem <> "" And ComboBox586.SelectedItem <> "" Then
            grades(0) = gr(ComboBox594)
            grades(1) = gr(ComboBox593)
            grades(2) = gr(ComboBox592)
            grades(3) = gr(ComboBox591)
            grades(4) = gr(ComboBox590)
            grades(5) = gr(ComboBox589)
            grades(6) = gr(ComboBox588)
            grades(7) = gr(ComboBox587)
            grades(8) = gr(ComboBox586)


            Dim sum As Integer = 0
            For i As Integer = 0 To 8
                sum = sum + grades(i) * credits(i)
            Next

            ' Example: a sum of 221 gives 221 / 26 = 8.5 exactly.
            total = sum / cms
            MsgBox("GPA......  " & Decimal.Round(total, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub

    ''' <summary>
    ''' Eight subjects: ComboBox614 to ComboBox609, then ComboBox606 and ComboBox605, with credits
    ''' 3,4,3,4,3,3,3,2 totaling 25.
    ''' </summary>
    Private Sub Button205_Click(sender As System.Object, e As System.EventArgs) Handles Button205.Click
        ' Nine slots, 0 to 8, are declared and 0 to 7 are used, so index 8 of both arrays stays 0.
        Dim grades(8), credits(8) As Integer
        Dim total As Decimal
        Dim cms As Integer = 25
        credits(0) = 3
        credits(1) = 4
        credits(2) = 3
        credits(3) = 4
        credits(4) = 3
        credits(5) = 3
        credits(6) = 3
        credits(7) = 2


        ' Only eight boxes are tested here, matching the eight grades read below.
        If ComboBox614.SelectedItem <> "" And ComboBox613.SelectedItem <> "" And ComboBox612.SelectedItem <> "" And ComboBox611.SelectedItem <> "" And ComboBox610.SelectedItem <> "" And ComboBox609.SelectedItem <> "" And ComboBox606.SelectedItem <> "" And ComboBox605.SelectedItem <> "" Then
            grades(0) = gr(ComboBox614)
            grades(1) = gr(ComboBox613)
            grades(2) = gr(ComboBox612)
            grades(3) = gr(ComboBox611)
            grades(4) = gr(ComboBox610)
            grades(5) = gr(ComboBox609)
            grades(6) = gr(ComboBox606)
            grades(7) = gr(ComboBox605)


            Dim sum As Integer = 0
            ' The bound 7 matches the eight filled slots, and cms must still equal the sum of
            ' credits(0) through credits(7).
            For i As Integer = 0 To 7
                sum = sum + grades(i) * credits(i)
            Next

            ' Example: a sum of 190 gives 190 / 25 = 7.6 exactly.
            total = sum / cms
            MsgBox("GPA......  " & Decimal.Round(total, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub

    ''' <summary>
    ''' Five subjects from ComboBox621, 620, 619, 618 and 615; the last carries 6 credits, so it
    ''' weighs twice as much as any other, and the credits total 3 * 4 + 6 = 18.
    ''' </summary>
    Private Sub Button208_Click(sender As System.Object, e As System.EventArgs) Handles Button208.Click
        ' Six slots, 0 to 5, are declared and only 0 to 4 are filled.
        Dim grades(5), credits(5) As Integer
        Dim total As Decimal
        Dim cms As Integer = 18
        credits(0) = 3
        credits(1) = 3
        credits(2) = 3
        credits(3) = 3
        credits(4) = 6

        If ComboBox621.SelectedItem <> "" And ComboBox620.SelectedItem <> "" And ComboBox619.SelectedItem <> "" And ComboBox618.SelectedItem <> "" And ComboBox615.SelectedItem <> "" Then
            grades(0) = gr(ComboBox621)
            grades(1) = gr(ComboBox620)
            grades(2) = gr(ComboBox619)
            grades(3) = gr(ComboBox618)
            grades(4) = gr(ComboBox615)


            Dim sum As Integer = 0
            ' Example: gr values 9, 9, 9, 9 and 6 give 9*3*4 + 6*6 = 144, and 144 / 18 = 8, so the
            ' single six-credit subject pulls the result down by a whole point.
            For i As Integer = 0 To 4
                sum = sum + grades(i) * credits(i)
            Next

            total = sum / cms
            MsgBox("GPA......  " & Decimal.Round(total, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub

    ''' <summary>
    ''' Blanks the displayed text of the nine boxes ComboBox486 down to ComboBox478; the other clear
    ''' handlers follow the same pattern for their own groups.
    ''' </summary>
    Private Sub Button162_Click(sender As System.Object, e As System.EventArgs) Handles Button162.Click
        ComboBox486.Text = ""
        ComboBox485.Text = ""
        ComboBox484.Text = ""
        ComboBox483.Text = ""
        ComboBox482.Text = ""
        ComboBox481.Text = ""
        ComboBox480.Text = ""
        ComboBox479.Text = ""
        ComboBox478.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks ComboBox495 down to ComboBox487.
    ''' </summary>
    Private Sub Button165_Click(sender As System.Object, e As System.EventArgs) Handles Button165.Click
        ComboBox495.Text = ""
        ComboBox494.Text = ""
        ComboBox493.Text = ""
        ComboBox492.Text = ""
        ComboBox491.Text = ""
        ComboBox490.Text = ""
        ComboBox489.Text = ""
        ComboBox488.Text = ""
        ComboBox487.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks ComboBox504 down to ComboBox496.
    ''' </summary>
    Private Sub Button168_Click(sender As System.Object, e As System.EventArgs) Handles Button168.Click
        ComboBox504.Text = ""
        ComboBox503.Text = ""
        ComboBox502.Text = ""
        ComboBox501.Text = ""
        ComboBox500.Text = ""
        ComboBox499.Text = ""
        ComboBox498.Text = ""
        ComboBox497.Text = ""
        ComboBox496.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks ComboBox513 down to ComboBox505.
    ''' </summary>
    Private Sub Button171_Click(sender As System.Object, e As System.EventArgs) Handles Button171.Click
        ComboBox513.Text = ""
        ComboBox512.Text = ""
        ComboBox511.Text = ""
        ComboBox510.Text = ""
        ComboBox509.Text = ""
        ComboBox508.Text = ""
        ComboBox507.Text = ""
        ComboBox506.Text = ""
        ComboBox505.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks ComboBox522 down to ComboBox514.
    ''' </summary>
    Private Sub Button174_Click(sender As System.Object, e As System.EventArgs) Handles Button174.Click
        ComboBox522.Text = ""
        ComboBox521.Text = ""
        ComboBox520.Text = ""
        ComboBox519.Text = ""
        ComboBox518.Text = ""
        ComboBox517.Text = ""
        ComboBox516.Text = ""
        ComboBox515.Text = ""
        ComboBox514.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks ComboBox531 down to ComboBox523.
    ''' </summary>
    Private Sub Button177_Click(sender As System.Object, e As System.EventArgs) Handles Button177.Click
        ComboBox531.Text = ""
        ComboBox530.Text = ""
        ComboBox529.Text = ""
        ComboBox528.Text = ""
        ComboBox527.Text = ""
        ComboBox526.Text = ""
        ComboBox525.Text = ""
        ComboBox524.Text = ""
        ComboBox523.Text = ""
    End Sub

    ''' <summary>
    ''' Nine boxes, skipping from ComboBox537 to ComboBox534.
    ''' </summary>
    Private Sub Button180_Click(sender As System.Object, e As System.EventArgs) Handles Button180.Click
        ComboBox542.Text = ""
        ComboBox541.Text = ""
        ComboBox540.Text = ""
        ComboBox539.Text = ""
        ComboBox538.Text = ""
        ComboBox537.Text = ""
        ComboBox534.Text = ""
        ComboBox533.Text = ""
        ComboBox532.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks only four boxes: ComboBox549, 548, 547 and 543.
    ''' </summary>
    Private Sub Button183_Click(sender As System.Object, e As System.EventArgs) Handles Button183.Click
        ComboBox549.Text = ""
        ComboBox548.Text = ""
        ComboBox547.Text = ""
        ComboBox543.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks ComboBox558 down to ComboBox550.
    ''' </summary>
    Private Sub Button186_Click(sender As System.Object, e As System.EventArgs) Handles Button186.Click
        ComboBox558.Text = ""
        ComboBox557.Text = ""
        ComboBox556.Text = ""
        ComboBox555.Text = ""
        ComboBox554.Text = ""
        ComboBox553.Text = ""
        ComboBox552.Text = ""
        ComboBox551.Text = ""
        ComboBox550.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks exactly the nine boxes that Button190 tests and reads.
    ''' </summary>
    Private Sub Button189_Click(sender As System.Object, e As System.EventArgs) Handles Button189.Click
        ComboBox567.Text = ""
        ComboBox566.Text = ""
        ComboBox565.Text = ""
        ComboBox564.Text = ""
        ComboBox563.Text = ""
        ComboBox562.Text = ""
        ComboBox561.Text = ""
        ComboBox560.Text = ""
        ComboBox559.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes that Button193 tests and reads.
    ''' </summary>
    Private Sub Button192_Click(sender As System.Object, e As System.EventArgs) Handles Button192.Click
        ComboBox576.Text = ""
        ComboBox575.Text = ""
        ComboBox574.Text = ""
        ComboBox573.Text = ""
        ComboBox572.Text = ""
        ComboBox571.Text = ""
        ComboBox570.Text = ""
        ComboBox569.Text = ""
        ComboBox568.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes that Button196 tests and reads.
    ''' </summary>
    Private Sub Button195_Click(sender As System.Object, e As System.EventArgs) Handles Button195.Click
        ComboBox585.Text = ""
        ComboBox584.Text = ""
        ComboBox583.Text = ""
        ComboBox582.Text = ""
        ComboBox581.Text = ""
        ComboBox580.Text = ""
        ComboBox579.Text = ""
        ComboBox578.Text = ""
        ComboBox577.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes that Button199 tests and reads.
    ''' </summary>
    Private Sub Button198_Click(sender As System.Object, e As System.EventArgs) Handles Button198.Click
        ComboBox594.Text = ""
        ComboBox593.Text = ""
        ComboBox592.Text = ""
        ComboBox591.Text = ""
        ComboBox590.Text = ""
        ComboBox589.Text = ""
        ComboBox588.Text = ""
        ComboBox587.Text = ""
        ComboBox586.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes that Button202 tests and reads.
    ''' </summary>
    Private Sub Button201_Click(sender As System.Object, e As System.EventArgs) Handles Button201.Click
        ComboBox603.Text = ""
        ComboBox602.Text = ""
        ComboBox601.Text = ""
        ComboBox600.Text = ""
        ComboBox599.Text = ""
        ComboBox598.Text = ""
        ComboBox597.Text = ""
        ComboBox596.Text = ""
        ComboBox595.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the eight boxes that Button205 tests and reads.
    ''' </summary>
    Private Sub Button204_Click(sender As System.Object, e As System.EventArgs) Handles Button204.Click
        ComboBox614.Text = ""
        ComboBox613.Text = ""
        ComboBox612.Text = ""
        ComboBox611.Text = ""
        ComboBox610.Text = ""
        ComboBox609.Text = ""
        ComboBox606.Text = ""
        ComboBox605.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the five boxes that Button208 tests and reads.
    ''' </summary>
    Private Sub Button207_Click(sender As System.Object, e As System.EventArgs) Handles Button207.Click
        ComboBox621.Text = ""
        ComboBox620.Text = ""
        ComboBox619.Text = ""
        ComboBox618.Text = ""
        ComboBox615.Text = ""

    End Sub

    ''' <summary>
    ''' The End statement stops the whole application at once, not just this form; each of the
    ''' fifteen handlers below does the same thing for its own button.
    ''' </summary>
    Private Sub Button81_Click_1(sender As System.Object, e As System.EventArgs) Handles Button81.Click
        End
    End Sub

    Private Sub Button164_Click(sender As System.Object, e As System.EventArgs) Handles Button164.Click
        End
    End Sub

    Private Sub Button167_Click(sender As System.Object, e As System.EventArgs) Handles Button167.Click
        End
    End Sub

    Private Sub Button170_Click(sender As System.Object, e As System.EventArgs) Handles Button170.Click
        End
    End Sub

    Private Sub Button173_Click(sender As System.Object, e As System.EventArgs) Handles Button173.Click
        End
    End Sub

    Private Sub Button176_Click(sender As System.Object, e As System.EventArgs) Handles Button176.Click
        End
    End Sub

    Private Sub Button179_Click(sender As System.Object, e As System.EventArgs) Handles Button179.Click
        End
    End Sub

    Private Sub Button182_Click(sender As System.Object, e As System.EventArgs) Handles Button182.Click
        End
    End Sub

    Private Sub Button185_Click(sender As System.Object, e As System.EventArgs) Handles Button185.Click
        End
    End Sub

    Private Sub Button188_Click(sender As System.Object, e As System.EventArgs) Handles Button188.Click
        End
    End Sub

    Private Sub Button191_Click(sender As System.Object, e As System.EventArgs) Handles Button191.Click
        End
    End Sub

    Private Sub Button194_Click(sender As System.Object, e As System.EventArgs) Handles Button194.Click
        End
    End Sub

    Private Sub Button197_Click(sender As System.Object, e As System.EventArgs) Handles Button197.Click
        End
    End Sub

    Private Sub Button200_Click(sender As System.Object, e As System.EventArgs) Handles Button200.Click
        End
    End Sub

    Private Sub Button203_Click(sender As System.Object, e As System.EventArgs) Handles Button203.Click
        End
    End Sub

    ''' <summary>
    ''' Last of the exit buttons; like the others, it ends the process outright instead of closing
    ''' the form.
    ''' </summary>
    Private Sub Button206_Click(sender As System.Object, e As System.EventArgs) Handles Button206.Click
        End
    End Sub

End Class
