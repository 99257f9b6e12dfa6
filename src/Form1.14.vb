' Computes weighted grade averages for several panels of combo boxes and handles the form's clear,
' exit and menu actions. Each compute handler checks that every box in its panel has a selection,
' then stores gr of each box in x and multiplies it by the matching fixed weight in y. It sums
' those products and divides by the panel's weight total, then shows the quotient rounded to three
' places. A paired clear handler blanks the same boxes so a new set can be picked. No state is
' shared between handlers: each compute click builds its arrays and total afresh, so clicks may
' come in any order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Weighted average over nine boxes, ComboBox432 down to ComboBox424; Button145 clears exactly
    ''' these boxes.
    ''' </summary>
    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click

        Dim x(9) As Integer
        Dim y(9) As Integer
        Dim tot As Integer
        ' cr must equal the sum of the weights in y (4+3+4+3+3+3+2+2+2 = 26) for res to be a
        ' weighted mean, so a weight and cr have to be changed together.
        Dim cr As Integer = 26
        Dim a As Integer
        Dim res As Decimal
        ' Weights line up with x by index, so y(0) weights ComboBox432, y(1) weights ComboBox431
        ' and so on; index 9 exists in both arrays but is never set or read.
        y(0) = 4
        y(1) = 3
        y(2) = 4
        y(3) = 3
        y(4) = 3
        y(5) = 3
        y(6) = 2
        y(7) = 2
        y(8) = 2



        ' VB's And does not short-circuit, so all nine comparisons are evaluated; if any one
        ' fails, nothing is computed and the error box is shown.
        If ComboBox432.SelectedItem <> "" And ComboBox431.SelectedItem <> "" And ComboBox430.SelectedItem <> "" And ComboBox429.SelectedItem <> "" And ComboBox428.SelectedItem <> "" And ComboBox427.SelectedItem <> "" And ComboBox426.SelectedItem <> "" And ComboBox425.SelectedItem <> "" And ComboBox424.SelectedItem <> "" Then

            ' The order of these assignments fixes which weight each box gets; swapping two lines
            ' pairs a box with the wrong weight.
            x(0) = gr(ComboBox432)
            x(1) = gr(ComboBox431)
            x(2) = gr(ComboBox430)
            x(3) = gr(ComboBox429)
            x(4) = gr(ComboBox428)
            x(5) = gr(ComboBox427)
            x(6) = gr(ComboBox426)
            x(7) = gr(ComboBox425)
            x(8) = gr(ComboBox424)

            ' Runs a = 0 to 8, covering exactly the nine filled slots; tot starts at the Integer
            ' default 0 on every click because it is a local.
            For a = 0 To 9 - 1 Step 1
                tot = tot + (x(a) * y(a))
            Next a

            ' Integer divided by Integer with / gives a Double in VB, which is then stored in the
            ' Decimal; if gr gave 8 for every box, tot = 8 × 26 = 208 and res = 208 / 26 = 8.
            res = tot / cr
            ' Decimal.Round to three places uses round-half-to-even by default; a quotient of
            ' 7.6666… is shown as 7.667.
            MsgBox("GPA......  " & Decimal.Round(res, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Button146_Click for ComboBox441 down to ComboBox433, with a heavier weight
    ''' set; Button148 clears these boxes.
    ''' </summary>
    Private Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button149.Click
        Dim x(9) As Integer
        Dim y(9) As Integer
        Dim tot As Integer
        ' Sum of this handler's weights: 4+4+4+4+3+4+2+2+2 = 29.
        Dim cr As Integer = 29
        Dim a As Integer
        Dim res As Decimal
        y(0) = 4
        y(1) = 4
        y(2) = 4
        y(3) = 4
        y(4) = 3
        y(5) = 4
        y(6) = 2
        y(7) = 2
        y(8) = 2



        If ComboBox441.SelectedItem <> "" And ComboBox440.SelectedItem <> "" And ComboBox439.SelectedItem <> "" And ComboBox438.SelectedItem <> "" And ComboBox437.SelectedItem <> "" And ComboBox436.SelectedItem <> "" And ComboBox435.SelectedItem <> "" And ComboBox434.SelectedItem <> "" And ComboBox433.SelectedItem <> "" Then

            x(0) = gr(ComboBox441)
            x(1) = gr(ComboBox440)
            x(2) = gr(ComboBox439)
            x(3) = gr(ComboBox438)
            x(4) = gr(ComboBox437)
            x(5) = gr(ComboBox436)
            x(6) = gr(ComboBox435)
            x(7) = gr(ComboBox434)
            x(8) = gr(ComboBox433)

            For a = 0 To 9 - 1 Step 1
                tot = tot + (x(a) * y(a))
            Next a

            res = tot / cr
            MsgBox("GPA......  " & Decimal.Round(res, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Same scheme for ComboBox450 down to ComboBox442; Button151 clears these boxes.
    ''' </summary>
    Private Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button152.Click
        Dim x(9) As Integer
        Dim y(9) As Integer
        Dim tot As Integer
        ' Sum of the weights below: 3+4+4+4+3+3+2+2+2 = 27; only the first weight differs from
        ' Button146's pattern of ones, twos and fours.
        Dim cr As Integer = 27
        Dim a As Integer
        Dim res As Decimal
        y(0) = 3
        y(1) = 4
        y(2) = 4
        y(3) = 4
        y(4) = 3
        y(5) = 3
        y(6) = 2
        y(7) = 2
        y(8) = 2



        If ComboBox450.SelectedItem <> "" And ComboBox449.SelectedItem <> "" And ComboBox448.SelectedItem <> "" And ComboBox447.SelectedItem <> "" And ComboBox446.SelectedItem <> "" And ComboBox445.SelectedItem <> "" And ComboBox444.SelectedItem <> "" And ComboBox443.SelectedItem <> "" And ComboBox442.SelectedItem <> "" Then

            x(0) = gr(ComboBox450)
            x(1) = gr(ComboBox449)
            x(2) = gr(ComboBox448)
            x(3) = gr(ComboBox447)
            x(4) = gr(ComboBox446)
            x(5) = gr(ComboBox445)
            x(6) = gr(ComboBox444)
            x(7) = gr(ComboBox443)
            x(8) = gr(ComboBox442)

            For a = 0 To 9 - 1 Step 1
                tot = tot + (x(a) * y(a))
            Next a

            res = tot / cr
            MsgBox("GPA......  " & Decimal.Round(res, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Same weights and total as Button149_Click, applied to ComboBox459 down to ComboBox451;
    ''' Button154 clears these boxes.
    ''' </summary>
    Private Sub Button155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button155.Click
        Dim x(9) As Integer
        Dim y(9) As Integer
        Dim tot As Integer
        ' 4+4+4+4+3+4+2+2+2 = 29, matching the weights set below.
        Dim cr As Integer = 29
        Dim a As Integer
        Dim res As Decimal
        y(0) = 4
        y(1) = 4
        y(2) = 4
        y(3) = 4
        y(4) = 3
        y(5) = 4
        y(6) = 2
        y(7) = 2
        y(8) = 2



        If ComboBox459.SelectedItem <> "" And ComboBox458.SelectedItem <> "" And ComboBox457.SelectedItem <> "" And ComboBox456.SelectedItem <> "" And ComboBox455.SelectedItem <> "" And ComboBox454.SelectedItem <> "" And ComboBox453.SelectedItem <> "" And ComboBox452.SelectedItem <> "" And ComboBox451.SelectedItem <> "" Then

            x(0) = gr(ComboBox459)
            x(1) = gr(ComboBox458)
            x(2) = gr(ComboBox457)
            x(3) = gr(ComboBox456)
            x(4) = gr(ComboBox455)
            x(5) = gr(ComboBox454)
            x(6) = gr(ComboBox453)
            x(7) = gr(ComboBox452)
            x(8) = gr(ComboBox451)

            For a = 0 To 9 - 1 Step 1
                tot = tot + (x(a) * y(a))
            Next a

            res = tot / cr
            MsgBox("GPA......  " & Decimal.Round(res, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Eight-box variant for ComboBox468 down to ComboBox461; the arrays shrink to nine slots and
    ''' only indexes 0 to 7 are used.
    ''' </summary>
    Private Sub Button158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button158.Click
        Dim x(8) As Integer
        Dim y(8) As Integer
        Dim tot As Integer
        ' Sum of the eight weights: 4+3+3+4+3+3+2+2 = 24.
        Dim cr As Integer = 24
        Dim a As Integer
        Dim res As Decimal
        y(0) = 4
        y(1) = 3
        y(2) = 3
        y(3) = 4
        y(4) = 3
        y(5) = 3
        y(6) = 2
        y(7) = 2


        If ComboBox468.SelectedItem <> "" And ComboBox467.SelectedItem <> "" And ComboBox466.SelectedItem <> "" And ComboBox465.SelectedItem <> "" And ComboBox464.SelectedItem <> "" And ComboBox463.SelectedItem <> "" And ComboBox462.SelectedItem <> "" And ComboBox461.SelectedItem <> "" Then

            x(0) = gr(ComboBox468)
            x(1) = gr(ComboBox467)
            x(2) = gr(ComboBox466)
            x(3) = gr(ComboBox465)
            x(4) = gr(ComboBox464)
            x(5) = gr(ComboBox463)
            x(6) = gr(ComboBox462)
            x(7) = gr(ComboBox461)
            ' Upper bound 8 - 1 = 7 must match the eight boxes read above; leaving it at 9 - 1
            ' would multiply the unset slot 8 of each array.
            For a = 0 To 8 - 1 Step 1
                tot = tot + (x(a) * y(a))
            Next a

            ' Example: if every gr result were 9, tot = 9 × 24 = 216 and res = 216 / 24 = 9.
            res = tot / cr
            MsgBox("GPA......  " & Decimal.Round(res, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Five-box variant for ComboBox477, 476, 475, 474 and 471; the last box carries a double
    ''' weight of 6.
    ''' </summary>
    Private Sub Button161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button161.Click
        Dim x(5) As Integer
        Dim y(5) As Integer
        Dim tot As Integer
        ' 3+3+3+3+6 = 18, so the last box counts for a third of the result.
        Dim cr As Integer = 18
        Dim a As Integer
        Dim res As Decimal
        y(0) = 3
        y(1) = 3
        y(2) = 3
        y(3) = 3
        y(4) = 6


        If ComboBox477.SelectedItem <> "" And ComboBox476.SelectedItem <> "" And ComboBox475.SelectedItem <> "" And ComboBox474.SelectedItem <> "" And ComboBox471.SelectedItem <> "" Then

            x(0) = gr(ComboBox477)
            x(1) = gr(ComboBox476)
            x(2) = gr(ComboBox475)
            x(3) = gr(ComboBox474)
            x(4) = gr(ComboBox471)

            ' Example: gr values 10, 9, 8, 7, 6 give tot = 30+27+24+21+36 = 138, and 138 / 18 =
            ' 7.666… is shown as 7.667.
            For a = 0 To 5 - 1 Step 1
                tot = tot + (x(a) * y(a))
            Next a


            res = tot / cr
            MsgBox("GPA......  " & Decimal.Round(res, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Blanks the five boxes ComboBox405 to 402 and ComboBox399 by setting their Text to the empty
    ''' string.
    ''' </summary>
    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        ComboBox405.Text = ""
        ComboBox404.Text = ""
        ComboBox403.Text = ""
        ComboBox402.Text = ""
        ComboBox399.Text = ""

    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox396 down to ComboBox388.
    ''' </summary>
    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click

        ComboBox396.Text = ""
        ComboBox395.Text = ""
        ComboBox394.Text = ""
        ComboBox393.Text = ""
        ComboBox392.Text = ""
        ComboBox391.Text = ""
        ComboBox390.Text = ""
        ComboBox389.Text = ""
        ComboBox388.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox342 down to ComboBox334.
    ''' </summary>
    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click

        ComboBox342.Text = ""
        ComboBox341.Text = ""
        ComboBox340.Text = ""
        ComboBox339.Text = ""
        ComboBox338.Text = ""
        ComboBox337.Text = ""
        ComboBox336.Text = ""
        ComboBox335.Text = ""
        ComboBox334.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox351 down to ComboBox343.
    ''' </summary>
    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click

        ComboBox351.Text = ""
        ComboBox350.Text = ""
        ComboBox349.Text = ""
        ComboBox348.Text = ""
        ComboBox347.Text = ""
        ComboBox346.Text = ""
        ComboBox345.Text = ""
        ComboBox344.Text = ""
        ComboBox343.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox360 down to ComboBox352.
    ''' </summary>
    Private Sub Button121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button121.Click
        ComboBox360.Text = ""
        ComboBox359.Text = ""
        ComboBox358.Text = ""
        ComboBox357.Text = ""
        ComboBox356.Text = ""
        ComboBox355.Text = ""
        ComboBox354.Text = ""
        ComboBox353.Text = ""
        ComboBox352.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox369 down to ComboBox361.
    ''' </summary>
    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        ComboBox369.Text = ""
        ComboBox368.Text = ""
        ComboBox367.Text = ""
        ComboBox366.Text = ""
        ComboBox365.Text = ""
        ComboBox364.Text = ""
        ComboBox363.Text = ""
        ComboBox362.Text = ""
        ComboBox361.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox378 down to ComboBox370.
    ''' </summary>
    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click

        ComboBox378.Text = ""
        ComboBox377.Text = ""
        ComboBox376.Text = ""
        ComboBox375.Text = ""
        ComboBox374.Text = ""
        ComboBox373.Text = ""
        ComboBox372.Text = ""
        ComboBox371.Text = ""
        ComboBox370.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox387 down to ComboBox379.
    ''' </summary>
    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click

        ComboBox387.Text = ""
        ComboBox386.Text = ""
        ComboBox385.Text = ""
        ComboBox384.Text = ""
        ComboBox383.Text = ""
        ComboBox382.Text = ""
        ComboBox381.Text = ""
        ComboBox380.Text = ""
        ComboBox379.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox414 down to ComboBox406.
    ''' </summary>
    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click

        ComboBox414.Text = ""
        ComboBox413.Text = ""
        ComboBox412.Text = ""
        ComboBox411.Text = ""
        ComboBox410.Text = ""
        ComboBox409.Text = ""
        ComboBox408.Text = ""
        ComboBox407.Text = ""
        ComboBox406.Text = ""
    End Sub

    ''' <summary>
    ''' Blanks the nine boxes ComboBox423 down to ComboBox415.
    ''' </summary>
    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click

        ComboBox423.Text = ""
        ComboBox422.Text = ""
        ComboBox421.Text = ""
        ComboBox420.Text = ""
        ComboBox419.Text = ""
        ComboBox418.Text = ""
        ComboBox417.Text = ""
        ComboBox416.Text = ""
        ComboBox415.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the panel read by Button146_Click so a new set of grades can be chosen; the box list
    ''' must stay in step with that handler's list.
    ''' </summary>
    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click

        ComboBox432.Text = ""
        ComboBox431.Text = ""
        ComboBox430.Text = ""
        ComboBox429.Text = ""
        ComboBox428.Text = ""
        ComboBox427.Text = ""
        ComboBox426.Text = ""
        ComboBox425.Text = ""
        ComboBox424.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the nine boxes read by Button149_Click.
    ''' </summary>
    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        ComboBox441.Text = ""
        ComboBox440.Text = ""
        ComboBox439.Text = ""
        ComboBox438.Text = ""
        ComboBox437.Text = ""
        ComboBox436.Text = ""
        ComboBox435.Text = ""
        ComboBox434.Text = ""
        ComboBox433.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the nine boxes read by Button152_Click.
    ''' </summary>
    Private Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button151.Click
        ComboBox450.Text = ""
        ComboBox449.Text = ""
        ComboBox448.Text = ""
        ComboBox447.Text = ""
        ComboBox446.Text = ""
        ComboBox445.Text = ""
        ComboBox444.Text = ""
        ComboBox443.Text = ""
        ComboBox442.Text = ""

    End Sub

    ''' <summary>
    ''' Resets the nine boxes read by Button155_Click.
    ''' </summary>
    Private Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        ComboBox459.Text = ""
        ComboBox458.Text = ""
        ComboBox457.Text = ""
        ComboBox456.Text = ""
        ComboBox455.Text = ""
        ComboBox454.Text = ""
        ComboBox453.Text = ""
        ComboBox452.Text = ""
        ComboBox451.Text = ""

    End Sub

    ''' <summary>
    ''' Resets the eight boxes read by Button158_Click.
    ''' </summary>
    Private Sub Button157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button157.Click
        ComboBox468.Text = ""
        ComboBox467.Text = ""
        ComboBox466.Text = ""
        ComboBox465.Text = ""
        ComboBox464.Text = ""
        ComboBox463.Text = ""
        ComboBox462.Text = ""
        ComboBox461.Text = ""

    End Sub

    ''' <summary>
    ''' Resets the five boxes read by Button161_Click, including ComboBox471.
    ''' </summary>
    Private Sub Button160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button160.Click
        ComboBox477.Text = ""
        ComboBox476.Text = ""
        ComboBox475.Text = ""
        ComboBox474.Text = ""
        ComboBox471.Text = ""

    End Sub

    ''' <summary>
    ''' The VB End statement halts the whole application at once, without the normal form-closing
    ''' sequence; every handler from here through Button159_Click does only this.
    ''' </summary>
    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        End
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        End
    End Sub

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        End
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        End
    End Sub

    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        End
    End Sub

    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        End
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        End
    End Sub

    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        End
    End Sub

    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        End
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        End
    End Sub

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        End
    End Sub

    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        End
    End Sub

    Private Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button150.Click
        End
    End Sub

    Private Sub Button153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button153.Click
        End
    End Sub

    Private Sub Button156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button156.Click
        End
    End Sub

    Private Sub Button159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button159.Click
        End
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Starts the system calculator by file name, so Windows resolves calc.exe through its usual
    ''' search path.
    ''' </summary>
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        Process.Start("calc.exe")


    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Exits through End, the same way as the panel exit buttons.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End

    End Sub

    ''' <summary>
    ''' Show opens the default AboutBox1 instance modelessly, so the main form stays usable while it
    ''' is open.
    ''' </summary>
    Private Sub AboutUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUsToolStripMenuItem.Click
        AboutBox1.Show()

    End Sub

    ''' <summary>
    ''' Shows the contact details in an information message box.
    ''' </summary>
    Private Sub ContactUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactUsToolStripMenuItem.Click

        MsgBox("Mobile: +91 0000000000" & vbCrLf & "Email   : support@gradetool.example", MsgBoxStyle.Information, "Contact Us")

    End Sub

    ''' <summary>
    ''' Opens Demo.wmv with its associated program; the relative name is resolved against the
    ''' current working directory, and Process.Start throws if no such file or association exists.
    ''' </summary>
    Private Sub HowToUseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUseToolStripMenuItem.Click
        Process.Start("Demo.wmv")

    End Sub

    ''' <summary>
    ''' Shows a fixed introduction message describing the tool.
    ''' </summary>
    Private Sub IntroductionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroductionToolStripMenuItem.Click
        MsgBox("A simple & fast calculator for computing CGPA Mark( Out of 10) using grade marks of B.E. subjects on the whole." & vbCrLf & "            Thank You!!!", MsgBoxStyle.Information, "Introduction")

    End Sub
End Class
