Imports System.Reflection

' The exam through frmMain as its Main runs it, its buttons clicked by name, the bank read through
' the same provider. Tests share the bank, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test drives a fresh frmMain, and 开始测试 or 重新测试 rewrites the bank's temp table with the
''' drawn questions, so reading temp through Bank right after a start shows what the window is
''' asking.
''' </summary>
Public Class ExamTests
    ''' <summary>
    ''' Nine bounds for eight chapters: chapter c runs from ChapterStart(c) to ChapterStart(c + 1) -
    ''' 1, e.g. chapter 0 is IDs 1 to 441 and chapter 7 is 1321 to 1375.
    ''' </summary>
    Private Shared ReadOnly ChapterStart As Integer() = {1, 442, 700, 939, 1066, 1208, 1272, 1321, 1376}
    ''' <summary>
    ''' Chapter c's quota of drawn questions; the eight quotas sum to 100, one test's length.
    ''' </summary>
    Private Shared ReadOnly ChapterQuota As Integer() = {25, 20, 20, 10, 10, 5, 5, 5}
    ''' <summary>
    ''' Exact message texts for a score of 90 and 89, the two sides of the pass mark tested below.
    ''' </summary>
    Private Const Pass As String = "您的分数为90分。恭喜您通过考试！"
    Private Const Fail As String = "您的分数为89分。很遗憾，您没有通过！下次努力！！！"

    Private Shared Function Shown() As frmMain
        Dim form As New frmMain()
        form.Show()
        ' Lets the messages queued by Show be handled before callers look at controls.
        Application.DoEvents()
        Return form
    End Function

    ' The window shown with 开始测试 clicked.
    Private Shared Function Started() As frmMain
        Dim form As frmMain = Shown()
        Click(form, "cmdStart")
        Return form
    End Function

    Private Shared Function Ctl(ByVal form As frmMain, ByVal name As String) As Control
        ' Looks up direct children only, by Name; an unknown name gives Nothing, so the cast or
        ' property use that follows throws.
        Return form.Controls(name)
    End Function

    Private Shared Sub Click(ByVal form As frmMain, ByVal name As String)
        CType(Ctl(form, name), Button).PerformClick()
    End Sub

    ' A table of the bank, read as frmMain reads it.
    Private Shared Function Bank(ByVal sql As String) As DataTable
        Dim data As New DataSet()
        ' Same connection string form as the program's, so |DataDirectory| resolves to the same
        ' bank file the window writes.
        Dim connection As New OleDb.OleDbConnection("Data Source=|DataDirectory|\Driver_License_Exam.mdb")
        connection.Open()
        ' Call lets the method of a New expression run as a statement.
        Call New OleDb.OleDbDataAdapter(sql, connection).Fill(data, "Bank")
        connection.Close()
        Return data.Tables("Bank")
    End Function

    Private Shared Function Ids(ByVal temp As DataTable) As List(Of Integer)
        Return temp.AsEnumerable().Select(Function(r) CInt(r("ID"))).ToList()
    End Function

    ' Checks the option of that letter; "" checks none.
    Private Shared Sub Choose(ByVal form As frmMain, ByVal letter As String)
        ' Builds the control name from the letter, e.g. "B" gives rbnOptionB.
        If letter <> "" Then CType(Ctl(form, "rbnOption" + letter), RadioButton).Checked = True
    End Sub

    Private Shared Function Wrong(ByVal answer As String) As String
        ' Only A and B are ever picked, so a wrong choice never needs option C or D.
        Return If(answer = "A", "B", "A")
    End Function

    ' Asserts that question n (from 1) of temp is on screen with its own options and picture.
    Private Shared Sub AssertShows(ByVal form As frmMain, ByVal temp As DataTable, ByVal n As Integer)
        ' Row n - 1 is question n: temp's row order must match the order the window shows.
        Dim row As DataRow = temp.Rows(n - 1)
        Assert.Equal("第" & n & "题：", Ctl(form, "lbl_NumInTest").Text)
        Assert.Equal(row("Item"), Ctl(form, "txtItems").Text)
        Assert.Equal(row("Option_B"), Ctl(form, "txtOptionB").Text)
        ' A null Option_C marks a two-option question, for which option D's button and option C's
        ' text must be hidden.
        Dim four As Boolean = Not IsDBNull(row("Option_C"))
        Assert.Equal(four, Ctl(form, "rbnOptionD").Visible)
        Assert.Equal(four, Ctl(form, "txtOptionC").Visible)
        If four Then Assert.Equal(row("Option_D"), Ctl(form, "txtOptionD").Text)
        Assert.Equal(Not IsDBNull(row("Image")), Ctl(form, "picImage").Visible)
    End Sub

    ' Answers questions 1 to 99: the first ones, as many as right says, rightly, the rest wrongly.
    Private Shared Sub Answer99(ByVal form As frmMain, ByVal temp As DataTable, ByVal right As Integer)
        For n As Integer = 1 To 99
            Dim answer As String = temp.Rows(n - 1)("Answer")
            Choose(form, If(n <= right, answer, Wrong(answer)))
            Click(form, "cmdNext")
        Next
    End Sub

    ' Asserts that a test has just begun: score 0 and question 1 of temp on screen.
    Private Shared Sub AssertBegun(ByVal form As frmMain, ByVal temp As DataTable)
        Assert.Equal("现得分：0", Ctl(form, "lblScore").Text)
        Assert.True(Ctl(form, "cmdNext").Visible)
        AssertShows(form, temp, 1)
    End Sub

    ' Answers the 100th question. The message box is modal, so a timer reads its text (Mono's message
    ' box keeps it in msgbox_text) and closes it, on every tick until the answer returns.
    Private Shared Function Finish(ByVal form As frmMain, ByVal letter As String) As String
        Dim message As String = Nothing
        Dim timer As New Timer()
        ' PerformClick on cmdNext does not return while the modal box runs its own message loop;
        ' the timer's ticks still fire inside that loop, which is what lets the box be read and
        ' closed.
        timer.Interval = 20
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       ' Skips the exam window itself, so the first other open
                                       ' form is taken as the box.
                                       If box IsNot form Then
                                           message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                           box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Choose(form, letter)
        Click(form, "cmdNext")
        ' Disposing stops further ticks once Click has returned; if no box ever opened, message
        ' stays Nothing.
        timer.Dispose()
        Return message
    End Function

    <Fact>
    Public Sub Opens_with_the_welcome_line_and_the_question_controls_hidden()
        Dim form As frmMain = Shown()
        Assert.Equal("欢迎使用2009年7月新版交规测试模拟", Ctl(form, "Label1").Text)
        Assert.True(Ctl(form, "Label1").Visible)
        Assert.True(Ctl(form, "cmdStart").Visible)
        Assert.True(Ctl(form, "cmdQuit").Visible)
        ' Question area and the restart and next buttons stay hidden until a test starts.
        For Each name As String In {"cmdRedo", "cmdNext", "txtItems", "rbnOptionA", "rbnOptionD", "txtOptionA", "txtOptionD", "picImage"}
            Assert.False(Ctl(form, name).Visible, name)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub Quit_closes_the_window()
        Dim form As frmMain = Started()
        Click(form, "cmdQuit")
        ' Quit closes a modeless shown form, which disposes it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Start_draws_100_distinct_questions_by_chapter_and_shows_the_first()
        Dim form As frmMain = Started()
        Dim temp As DataTable = Bank("select * from temp")
        Dim drawn As List(Of Integer) = Ids(temp)
        Assert.Equal(100, drawn.Count)
        ' Equal distinct and total counts mean no question was drawn twice.
        Assert.Equal(100, drawn.Distinct().Count)
        For c As Integer = 0 To 7
            Dim first As Integer = ChapterStart(c), last As Integer = ChapterStart(c + 1) - 1
            ' E.g. c = 0 counts drawn IDs 1 to 441 and expects 25; with quotas summing to 100,
            ' every drawn ID must fall inside some chapter.
            Assert.Equal(ChapterQuota(c), drawn.Where(Function(id) id >= first AndAlso id <= last).Count())
        Next
        Assert.False(Ctl(form, "Label1").Visible)
        Assert.False(Ctl(form, "cmdStart").Visible)
        AssertBegun(form, temp)
        form.Close()
    End Sub

    <Fact>
    Public Sub Next_scores_only_the_right_answer_and_shows_the_next_question()
        Dim form As frmMain = Started()
        Dim temp As DataTable = Bank("select * from temp")
        Dim score As Integer = 0
        For n As Integer = 1 To 99
            Dim answer As String = temp.Rows(n - 1)("Answer")
            ' In turn: the right answer, a wrong one, none.
            Choose(form, {answer, Wrong(answer), ""}(n Mod 3))
            If n Mod 3 = 0 Then score += 1
            Click(form, "cmdNext")
            Assert.Equal("现得分：" & score, Ctl(form, "lblScore").Text)
            ' After each Next, the choice must be cleared, so no checked option carries over to
            ' the next question.
            Assert.False(CType(Ctl(form, "rbnOptionA"), RadioButton).Checked OrElse CType(Ctl(form, "rbnOptionB"), RadioButton).Checked)
            AssertShows(form, temp, n + 1)
        Next
        form.Close()
    End Sub

    <Theory>
    <InlineData(90, Pass)>
    <InlineData(89, Fail)>
    Public Sub The_100th_answer_passes_above_89_else_fails(ByVal right As Integer, ByVal expected As String)
        Dim form As frmMain = Started()
        Dim temp As DataTable = Bank("select * from temp")
        Answer99(form, temp, right)
        ' The 100th is answered wrongly, so the final score equals right: 90 must give the pass
        ' message and 89 the fail one.
        Assert.Equal(expected, Finish(form, Wrong(temp.Rows(99)("Answer"))))
        Assert.Equal("现得分：" & right, Ctl(form, "lblScore").Text)
        ' At the end, Next is hidden and only the restart button remains to go on.
        Assert.False(Ctl(form, "cmdNext").Visible)
        Assert.True(Ctl(form, "cmdRedo").Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub Restart_draws_a_new_test_from_question_1()
        Dim form As frmMain = Started()
        Dim before As DataTable = Bank("select * from temp")
        Answer99(form, before, 99)
        ' Nothing is chosen and the message is ignored; Finish is still needed to close the box so
        ' the click returns.
        Finish(form, "")
        Click(form, "cmdRedo")
        Dim temp As DataTable = Bank("select * from temp")
        Assert.Equal(100, temp.Rows.Count)
        ' Lists compare in order, so the same IDs drawn in another order also count as a new test.
        Assert.NotEqual(Ids(before), Ids(temp))
        Assert.False(Ctl(form, "cmdRedo").Visible)
        AssertBegun(form, temp)
        form.Close()
    End Sub

    <Fact>
    Public Sub Draws_reach_the_first_and_last_question_of_every_chapter()
        Dim form As frmMain = Started()
        Dim drawn As New HashSet(Of Integer)
        ' Each round only gets to the restart button: 99 wrong answers, the last left blank, then
        ' cmdRedo draws again.
        For draw As Integer = 1 To 250
            Dim temp As DataTable = Bank("select * from temp")
            drawn.UnionWith(Ids(temp))
            Answer99(form, temp, 0)
            Finish(form, "")
            Click(form, "cmdRedo")
        Next
        For c As Integer = 0 To 7
            ' Both ends of each chapter, e.g. 441 and 442 around the first bound, must come up in
            ' some draw, so the per-chapter draw reaches its whole ID range.
            Assert.Contains(ChapterStart(c), drawn)
            Assert.Contains(ChapterStart(c + 1) - 1, drawn)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub Typed_dataset_fills_from_the_bank_and_finds_rows_by_key()
        Dim data As New Driver_License_ExamDataSet()
        Dim connection As New OleDb.OleDbConnection("Data Source=|DataDirectory|\Driver_License_Exam.mdb")
        connection.Open()
        ' Filling by table name puts rows into the typed dataset's tables of the same name.
        Call New OleDb.OleDbDataAdapter("select * from categories", connection).Fill(data, "Categories")
        Call New OleDb.OleDbDataAdapter("select * from exam", connection).Fill(data, "Exam")
        connection.Close()
        Assert.Equal(8, data.Categories.Count)
        ' 1375 rows, matching the last bound minus one.
        Assert.Equal(1375, data.Exam.Count)
        ' Category 8's stored start, 1321, agrees with ChapterStart(7).
        Assert.Equal(1321, data.Categories.FindByCategory_ID(8).Num_of_Start)
        ' ID 441 is chapter 1's last ID, so its category must be "1".
        Dim row As Driver_License_ExamDataSet.ExamRow = data.Exam.FindByID(441)
        Assert.Equal("1", row.Category_ID)
        Assert.Equal("第1章 第441号题（占位题）", row.Item)
    End Sub
End Class
