' Computes a weighted grade point average on a 10-point scale from eight grade selections, keeps
' many text boxes showing the current date and time, and ends the program when the form closes or
' an exit button is pressed. Button1_Click reads eight combo boxes and turns each selected grade
' into points through gr. It weights those points by fixed credit values and shows the average in
' a message box. Button2_Click blanks the combo boxes for a new entry, and Timer1_Tick rewrites
' the date and time boxes on every tick. OnClosing and Button5_Click_1 both use End, so either one
' stops the whole application rather than just closing this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with a Handles clause, the way the
    ''' handlers below attach to Button1, Button2, Button5 and Timer1.
    ''' </summary>
    Friend WithEvents Label745 As System.Windows.Forms.Label
    Friend WithEvents TabPage71 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox226 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents Label746 As System.Windows.Forms.Label
    Friend WithEvents Label747 As System.Windows.Forms.Label
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents GroupBox227 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox615 As System.Windows.Forms.ComboBox
    Friend WithEvents Label748 As System.Windows.Forms.Label
    Friend WithEvents GroupBox228 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox616 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox617 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox618 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox619 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox620 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox621 As System.Windows.Forms.ComboBox
    Friend WithEvents Label749 As System.Windows.Forms.Label
    Friend WithEvents Label750 As System.Windows.Forms.Label
    Friend WithEvents Label751 As System.Windows.Forms.Label
    Friend WithEvents Label752 As System.Windows.Forms.Label
    Friend WithEvents ComboBox546 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Setting Cancel to True stops the normal close, and the form is disposed by hand instead. The
    ''' End statement after the base call then terminates the process, so closing this window quits
    ''' the program.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        e.Cancel = True
        Me.Dispose()
        MyBase.OnClosing(e)
        End
    End Sub

    ''' <summary>
    ''' Maps the selected grade text to points on a 10-point scale: H and S give 10, A through E
    ''' count down from 9 to 5, and U and UA give 0. The match is an exact comparison of
    ''' SelectedItem against each string.
    ''' </summary>
    Public Function gr(ByVal combo As ComboBox) As Integer
        Select Case combo.SelectedItem
            Case "H"
                gr = 10
            Case "S"
                gr = 10
            Case "A"
                gr = 9
            Case "B"
                gr = 8
            Case "C"
                gr = 7
            Case "D"
                gr = 6
            Case "E"
                gr = 5
            Case "U"
                gr = 0
            Case "UA"
                gr = 0
            ' No assignment happens in this branch, so the function returns Integer's default of
            ' 0, the same result as U or UA.
            Case Else
        End Select
    End Function
    ''' <summary>
    ''' Builds a weighted average: each of the eight grades is turned into points and multiplied by
    ''' its fixed weight. The products are summed and divided by the total weight, so the result
    ''' stays between 0 and 10.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim g As Integer
        ' Both arrays have upper bound 8, which gives nine slots, but only indexes 0 through 7 are
        ' filled and read.
        Dim marks(8) As Integer
        Dim cha(8) As Integer
        ' tot must equal the sum of the weights set in cha just below: 4+4+3+3+5+4+2+2 = 27. If a
        ' weight changes and tot does not, every result is skewed.
        Dim tot As Integer = 27
        ' cha(k) is the weight for ComboBox number k+1, so ComboBox5 (weight 5) counts most and
        ' ComboBox7 and ComboBox8 (weight 2) count least.
        cha.SetValue(4, 0)
        cha.SetValue(4, 1)
        cha.SetValue(3, 2)
        cha.SetValue(3, 3)
        cha.SetValue(5, 4)
        cha.SetValue(4, 5)
        cha.SetValue(2, 6)
        cha.SetValue(2, 7)
        Dim row As Decimal
        ' Every one of the eight boxes must have a non-empty selection before any marks are
        ' computed; otherwise only the error message below is shown. ComboBox9 is not part of this
        ' test.
        If ComboBox1.SelectedItem <> "" And ComboBox2.SelectedItem <> "" And ComboBox3.SelectedItem <> "" And ComboBox4.SelectedItem <> "" And ComboBox5.SelectedItem <> "" And ComboBox6.SelectedItem <> "" And ComboBox7.SelectedItem <> "" And ComboBox8.SelectedItem <> "" Then
            ' marks(k) receives the points for ComboBox number k+1, so it lines up index by index
            ' with the weights in cha.
            marks.SetValue(gr(ComboBox1), 0)
            marks.SetValue(gr(ComboBox2), 1)
            marks.SetValue(gr(ComboBox3), 2)
            marks.SetValue(gr(ComboBox4), 3)
            marks.SetValue(gr(ComboBox5), 4)
            marks.SetValue(gr(ComboBox6), 5)
            marks.SetValue(gr(ComboBox7), 6)
            marks.SetValue(gr(ComboBox8), 7)
            ' i is not given a start value here, so it begins at 0, the default for an Integer
            ' local.
            Dim i As Integer
            g = 0
            ' Runs over indexes 0 to 7 and adds each grade's points times its weight to g. With A
            ' (9 points) in every box, g = 9*27 = 243.
            Do While i < 8
                g = g + marks(i) * cha(i)
                i = i + 1
            Loop
            ' Using / on two Integers gives a Double, which is stored as Decimal. Example: H in
            ' ComboBox1 and A in the other seven gives g = 10*4 + 9*23 = 247, and 247/27 is about
            ' 9.1481.
            row = g / tot
            ' Decimal.Round keeps three decimal places, so 9.1481 is shown as 9.148. With no
            ' rounding mode given, a value exactly halfway rounds to the even digit.
            MsgBox("GPA......  " & Decimal.Round(row, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            ' Reached when at least one of the eight boxes has no selection; no partial average is
            ' computed.
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Blanks the text of ComboBox1 through ComboBox9 to prepare for a new entry. ComboBox9 is
    ''' cleared as well, although Button1_Click reads only the first eight boxes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        ComboBox8.Text = ""
        ComboBox9.Text = ""
    End Sub

    ''' <summary>
    ''' End terminates the whole process at once, not just this form.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    ''' <summary>
    ''' Each tick fills pairs of boxes, one with the time as hh:mm:ss and one with today's date. Now
    ''' is read again for each time box, so boxes filled in the same tick can differ by one second
    ''' if the clock crosses a second while the handler runs.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeSpan.ToString gives hh:mm:ss, followed by a dot and seven fraction digits unless the
        ' fraction is zero. Substring(0, 8) keeps the first 8, e.g. "14:05:09.1234567" and
        ' "14:05:09" both become "14:05:09".
        TextBox2.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        ' A Date is assigned straight to Text, which uses VB's implicit conversion to String.
        ' Today's time part is midnight, so only the date shows, in the current culture's short
        ' date format.
        TextBox1.Text = System.DateTime.Today
        TextBox3.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox4.Text = System.DateTime.Today
        TextBox5.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        ' TextBox6 is never set. From TextBox7 to the end of the handler, odd-numbered boxes get
        ' the date and even-numbered boxes get the time.
        TextBox7.Text = System.DateTime.Today
        TextBox8.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox9.Text = System.DateTime.Today
        TextBox10.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox11.Text = System.DateTime.Today
        TextBox12.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox13.Text = System.DateTime.Today
        TextBox14.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox15.Text = System.DateTime.Today
        TextBox16.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox17.Text = System.DateTime.Today
        TextBox18.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox19.Text = System.DateTime.Today
        TextBox20.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox21.Text = System.DateTime.Today
        TextBox22.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox23.Text = System.DateTime.Today
        TextBox24.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox25.Text = System.DateTime.Today
        TextBox26.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox27.Text = System.DateTime.Today
        TextBox28.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox29.Text = System.DateTime.Today
        TextBox30.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox31.Text = System.DateTime.Today
        TextBox32.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox33.Text = System.DateTime.Today
        TextBox34.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox35.Text = System.DateTime.Today
        TextBox36.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox37.Text = System.DateTime.Today
        TextBox38.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox39.Text = System.DateTime.Today
        TextBox40.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox41.Text = System.DateTime.Today
        TextBox42.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox43.Text = System.DateTime.Today
        TextBox44.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox45.Text = System.DateTime.Today
        TextBox46.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox47.Text = System.DateTime.Today
        TextBox48.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox49.Text = System.DateTime.Today
        TextBox50.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox51.Text = System.DateTime.Today
        TextBox52.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox53.Text = System.DateTime.Today
        TextBox54.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox55.Text = System.DateTime.Today
        TextBox56.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox57.Text = System.DateTime.Today
        TextBox58.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox59.Text = System.DateTime.Today
        TextBox60.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox61.Text = System.DateTime.Today
        TextBox62.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox63.Text = System.DateTime.Today
        TextBox64.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox65.Text = System.DateTime.Today
        TextBox66.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox67.Text = System.DateTime.Today
        TextBox68.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox69.Text = System.DateTime.Today
        TextBox70.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox71.Text = System.DateTime.Today
        TextBox72.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox73.Text = System.DateTime.Today
        TextBox74.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox75.Text = System.DateTime.Today
        TextBox76.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox77.Text = System.DateTime.Today
        TextBox78.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox79.Text = System.DateTime.Today
        TextBox80.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox81.Text = System.DateTime.Today
        TextBox82.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox83.Text = System.DateTime.Today
        TextBox84.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox85.Text = System.DateTime.Today
        TextBox86.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox87.Text = System.DateTime.Today
        TextBox88.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox89.Text = System.DateTime.Today
        TextBox90.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox91.Text = System.DateTime.Today
        TextBox92.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox93.Text = System.DateTime.Today
        TextBox94.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox95.Text = System.DateTime.Today
        TextBox96.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox97.Text = System.DateTime.Today
        TextBox98.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox99.Text = System.DateTime.Today
        TextBox100.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox101.Text = System.DateTime.Today
        TextBox102.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox103.Text = System.DateTime.Today
        TextBox104.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox105.Text = System.DateTime.Today
        TextBox106.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox107.Text = System.DateTime.Today
        TextBox108.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox109.Text = System.DateTime.Today
        TextBox110.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox111.Text = System.DateTime.Today
        TextBox112.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox113.Text = System.DateTime.Today
        TextBox114.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox115.Text = System.DateTime.Today
        TextBox116.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox117.Text = System.DateTime.Today
        TextBox118.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox119.Text = System.DateTime.Today
        TextBox120.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox121.Text = System.DateTime.Today
        TextBox122.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox123.Text = System.DateTime.Today
        TextBox124.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox125.Text = System.DateTime.Today
        TextBox126.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox127.Text = System.DateTime.Today
        TextBox128.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox129.Text = System.DateTime.Today
        TextBox130.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox131.Text = System.DateTime.Today
        TextBox132.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox133.Text = System.DateTime.Today
        TextBox134.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox135.Text = System.DateTime.Today
        TextBox136.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
        TextBox137.Text = System.DateTime.Today
        ' TextBox137 and TextBox138, declared at the top of this file, are the last pair updated
        ' on each tick.
        TextBox138.Text = System.DateTime.Now.TimeOfDay.ToString.Substring(0, 8)
    End Sub
End Class
