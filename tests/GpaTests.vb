''' <summary>
''' Every semester's GPA and REFRESH buttons, through Form1 as the program makes it. Each row of
''' Semesters is "branch semester GPA-button REFRESH-button grade-boxes", the boxes in the GPA
''' handler's order (ComboBox numbers; 36-28 counts down).
''' </summary>
Public Class GpaTests
    ''' <summary>
    ''' Each row's grade-box field lists comma-separated spans, and each span is one box number or a
    ''' "first-last" range that may count down. For example, "CSE 8 32 31 90-87,84" gives boxes 90,
    ''' 89, 88, 87 and then 84. In that row, Button32 is GPA and Button31 is REFRESH.
    ''' </summary>
    Private Shared ReadOnly Semesters As String() = {
        "CSE 1 1 2 1-8",
        "CSE 2 14 13 36-28",
        "CSE 3 17 16 45-37",
        "CSE 4 20 19 54-46",
        "CSE 5 23 22 63-55",
        "CSE 6 26 25 72-64",
        "CSE 7 29 28 81-73",
        "CSE 8 32 31 90-87,84",
        "IT 1 68 67 198-191",
        "IT 2 71 70 207-199",
        "IT 3 74 73 216-208",
        "IT 4 77 76 225-217",
        "IT 5 80 79 234-226",
        "IT 6 83 82 243-235",
        "IT 7 86 85 252-244",
        "IT 8 89 88 261-258,255",
        "ECE 1 116 115 342-335",
        "ECE 2 119 118 351-343",
        "ECE 3 122 121 360-352",
        "ECE 4 125 124 369-361",
        "ECE 5 128 127 378-370",
        "ECE 6 131 130 387-379",
        "ECE 7 134 133 396-388",
        "ECE 8 137 136 405-402,399",
        "EEE 1 140 139 414-407",
        "EEE 2 143 142 423-415",
        "EEE 3 146 145 432-424",
        "EEE 4 149 148 441-433",
        "EEE 5 152 151 450-442",
        "EEE 6 155 154 459-451",
        "EEE 7 158 157 468-461",
        "EEE 8 161 160 477-474,471",
        "MECH 1 163 162 486-479",
        "MECH 2 166 165 495-487",
        "MECH 3 169 168 504-496",
        "MECH 4 172 171 513-505",
        "MECH 5 175 174 522-514",
        "MECH 6 178 177 531-523",
        "MECH 7 181 180 542-537,534-532",
        "MECH 8 184 183 549-547,543",
        "CIVIL 1 187 186 558-551",
        "CIVIL 2 190 189 567-559",
        "CIVIL 3 193 192 576-568",
        "CIVIL 4 196 195 585-577",
        "CIVIL 5 199 198 594-586",
        "CIVIL 6 202 201 603-595",
        "CIVIL 7 205 204 614-609,606-605",
        "CIVIL 8 208 207 621-618,615"
    }

    Private Shared Function Rows(ByVal branch As String) As String()()
        ' Splits every row on spaces, so that column 0 is the branch, column 1 the semester,
        ' columns 2 and 3 the button numbers and column 4 the box spans. Nothing keeps all 48
        ' rows, and a branch name keeps only the rows whose name matches exactly.
        Return Array.ConvertAll(Semesters, Function(row) row.Split(" "c)).Where(Function(row) branch Is Nothing OrElse row(0) = branch).ToArray()
    End Function

    Private Shared Function GradeBoxes(ByVal row As String()) As ComboBox()
        Dim boxes As New List(Of ComboBox)
        ' Spans are read in the order written, which keeps the boxes in the order that the GPA
        ' handler reads them.
        For Each span As String In row(4).Split(","c)
            Dim ends As String() = span.Split("-"c)
            ' A span with no dash has a single end, so first and last are equal and it yields
            ' exactly one box: "84" gives ComboBox84 alone.
            Dim first As Integer = CInt(ends(0)), last As Integer = CInt(ends(ends.Length - 1))
            ' A descending span needs Step -1: "36-28" yields 36, 35, …, 28, which is nine boxes.
            ' With Step 1 the loop would run zero times.
            For n As Integer = first To last Step If(last < first, -1, 1)
                boxes.Add(CType(Member("ComboBox" & n), ComboBox))
            Next
        Next
        Return boxes.ToArray()
    End Function

    ''' <summary>
    ''' Empties every semester's grade boxes, then chooses grade in row's, so that a handler that
    ''' reads another semester's boxes finds them empty.
    ''' </summary>
    Private Shared Function Fill(ByVal row As String(), ByVal grade As String) As ComboBox()
        ' Form1 is one shared default instance, so selections left by earlier tests or rows stay
        ' on it until this clearing removes them.
        For Each other As String() In Rows(Nothing)
            For Each box As ComboBox In GradeBoxes(other)
                box.SelectedIndex = -1
            Next
        Next
        Dim boxes As ComboBox() = GradeBoxes(row)
        For Each box As ComboBox In boxes
            box.SelectedItem = grade
        Next
        ' The boxes come back in handler order, so callers can index them against per-subject
        ' credits.
        Return boxes
    End Function

    Private Shared Function Press(ByVal button As String) As String()
        Return ClickForMessage(Member("Button" & button))
    End Function

    <Theory>
    <InlineData("CSE")>
    <InlineData("IT")>
    <InlineData("ECE")>
    <InlineData("EEE")>
    <InlineData("MECH")>
    <InlineData("CIVIL")>
    Public Sub AllAGradesGiveNineInEverySemester(ByVal branch As String)
        ' The rows are pressed one after another on one form, and each Fill clears what the row
        ' before it set.
        OnUi(Sub()
                 Dim expected As New List(Of String), seen As New List(Of String)
                 For Each row As String() In Rows(branch)
                     Fill(row, "A")
                     ' Every semester expects a GPA of 9, but CSE semester 2's button shows its
                     ' result in a different wording.
                     expected.Add(row(1) & If(row(0) = "CSE" And row(1) = "2", ": CGCP is 9 / 10", ": GPA......  9"))
                     ' Index 1 is the message text. TrimEnd drops the trailing padding that the
                     ' result carries, which can be seen in the mixed-grade test.
                     seen.Add(row(1) & ": " & Press(row(2))(1).TrimEnd())
                 Next
                 Assert.Equal(expected, seen)
             End Sub)
    End Sub

    <Fact>
    Public Sub AnyEmptyGradeBoxGivesTheErrorInsteadOfAResult()
        OnUi(Sub()
                 Dim expected As New List(Of String), seen As New List(Of String)
                 For Each row As String() In Rows(Nothing)
                     ' Each box in turn is the only empty one in its semester, so the error must
                     ' appear whichever position is missing.
                     For Each empty As ComboBox In GradeBoxes(row)
                         ' Fill is repeated for every box because the previous pass emptied a
                         ' different box.
                         Fill(row, "A")
                         empty.SelectedIndex = -1
                         Dim message As String() = Press(row(2))
                         expected.Add(empty.Name & ": Error You must Select a GRADE for each subjects!")
                         ' The title and text are joined with a space, so a missing box gives
                         ' "Nothing" parts and the comparison fails.
                         seen.Add(empty.Name & ": " & message(0) & " " & message(1))
                     Next
                 Next
                 Assert.Equal(expected, seen)
             End Sub)
    End Sub

    <Fact>
    Public Sub MixedGradesGiveTheCreditWeightedMean()
        OnUi(Sub()
                 ' CSE SEM-1's credits are 4 4 3 3 5 4 2 2: (36+32+27+24+35+36+20+20) / 27 = 8.5185...
                 Dim grades As String() = {"A", "B", "A", "B", "C", "A", "S", "S"}
                 ' Row 0 of CSE is semester 1. All eight boxes are set to "A" first and then
                 ' overwritten in handler order.
                 Dim boxes As ComboBox() = Fill(Rows("CSE")(0), "A")
                 For i As Integer = 0 To 7
                     boxes(i).SelectedItem = grades(i)
                 Next
                 ' The sum is 230, and 230 / 27 ≈ 8.5185, which is shown rounded to three places
                 ' with trailing spaces.
                 Assert.Equal({"GPA Result (For 10)", "GPA......  8.519     "}, Press("1"))
             End Sub)
    End Sub

    <Fact>
    Public Sub GradeLettersScoreHAndSTenDownToEFiveAndUAndUANothing()
        OnUi(Sub()
                 Dim letters As String() = {"H", "S", "A", "B", "C", "D", "E", "U", "UA"}
                 ' A detached box that holds only the letters is used, so the result depends on
                 ' nothing but the selected item.
                 Dim box As New ComboBox()
                 box.Items.AddRange(letters)
                 Dim points As New List(Of Integer)
                 For Each letter As String In letters
                     box.SelectedItem = letter
                     points.Add(MainForm.gr(box))
                 Next
                 ' The expected points follow the letters' order one by one.
                 Assert.Equal({10, 10, 9, 8, 7, 6, 5, 0, 0}, points)
             End Sub)
    End Sub

    <Fact>
    Public Sub RefreshEmptiesTheTextOfEverySemestersGradeBoxes()
        OnUi(Sub()
                 Dim left As New List(Of String)
                 For Each row As String() In Rows(Nothing)
                     Dim boxes As ComboBox() = Fill(row, "B")
                     ' Button row(3) is the REFRESH button. Only this row's boxes are checked
                     ' afterwards.
                     Click(Member("Button" & row(3)))
                     left.AddRange(From box In boxes Where box.Text <> "" Select box.Name)
                 Next
                 Assert.Empty(left)
             End Sub)
    End Sub
End Class
