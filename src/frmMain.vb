' Runs a 100-question exam from an Access database inside a single form. Start or Redo calls
' GenTest, which draws a fixed number of random question IDs from each of eight ID blocks, copies
' those exam rows into the temp table, loads them into Test_dset and shows the first one. Each
' Next click grades the shown question against its answer column, then shows the next row; after
' the hundredth it reports the score and closes the connection. Score, Num_in_Test, Test_dset and
' the shared connection carry the test's state between these handlers.
Imports System.IO

Public Class frmMain
    Dim dbConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Driver_License_Exam.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    ''' <summary>
    ''' One connection is shared by all handlers: GenTest opens it, and the final Next click or Quit
    ''' closes it.
    ''' </summary>
    Dim dbConnection As OleDb.OleDbConnection = New OleDb.OleDbConnection(dbConnectionString)
    Dim Score As Integer
    ''' <summary>
    ''' 1-based number of the question on screen, so that question's row in New_Test is Num_in_Test
    ''' - 1.
    ''' </summary>
    Dim Num_in_Test As Integer
    ''' <summary>
    ''' Holds table New_Test, the rows read back from temp; GenTest clears it before filling so a
    ''' redo does not append to the previous test.
    ''' </summary>
    Dim Test_dset As New DataSet()
    Dim Text_NumInTest As String

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
        dbConnection.Close()
        Me.Close()
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        GenTest()
    End Sub

    ''' <summary>
    ''' Question controls stay hidden until a test is generated.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdRedo.Visible = False
        txtItems.Visible = False
        rbnOptionA.Visible = False
        rbnOptionB.Visible = False
        rbnOptionC.Visible = False
        rbnOptionD.Visible = False
        txtOptionA.Visible = False
        txtOptionB.Visible = False
        txtOptionC.Visible = False
        txtOptionD.Visible = False
        picImage.Visible = False
        cmdNext.Visible = False
    End Sub

    ''' <summary>
    ''' Builds a fresh test and shows its first question; Start and Redo both call it, and it needs
    ''' the connection closed on entry because it opens it.
    ''' </summary>
    Private Sub GenTest()
        Const Number_OfTestItems As Integer = 100
        ' Declared with 101 slots; only indexes 0 to 99 are filled and inserted.
        Dim NumReg(Number_OfTestItems) As Integer
        ' Index i describes one contiguous block of exam IDs: its first ID, its size and how many
        ' to draw. The blocks follow each other (1+441=442, 442+258=700) and the quotas sum to
        ' 100.
        Dim chapter_basic As Integer() = New Integer() {1, 442, 700, 939, 1066, 1208, 1272, 1321}
        Dim chapter_numinchapter As Integer() = New Integer() {441, 258, 239, 127, 142, 64, 49, 55}
        Dim chapter_numinTest As Integer() = New Integer() {25, 20, 20, 10, 10, 5, 5, 5}
        Dim NumRegAdd As Integer
        Dim NumRegTemp As Integer()
        Dim i, j, k As Integer
        Try
            ' If opening fails, the error is shown and the form is left unchanged.
            dbConnection.Open()
        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Sub
        End Try
        txtItems.Visible = True
        rbnOptionA.Visible = True
        rbnOptionB.Visible = True
        rbnOptionC.Visible = True
        rbnOptionD.Visible = True
        txtOptionA.Visible = True
        txtOptionB.Visible = True
        txtOptionC.Visible = True
        txtOptionD.Visible = True
        cmdStart.Visible = False
        cmdNext.Visible = True
        Label1.Visible = False
        Score = 0
        lblScore.Text = "现得分：" + CStr(Score)
        For i = 0 To 7
            If i = 0 Then
                NumRegAdd = 0
            Else
                ' NumRegAdd is the sum of earlier quotas. For i=1 it is 25, and 20 values from
                ' 1..258 become IDs 442..699 stored in NumReg(25) to NumReg(44).
                NumRegAdd = NumRegAdd + chapter_numinTest(i - 1)
            End If
            Do
                Randomize()
                NumRegTemp = getArrRndNR(chapter_numinTest(i), 1, chapter_numinchapter(i))
            Loop While IsDup(NumRegTemp)
            For j = 0 To chapter_numinTest(i) - 1
                NumReg(NumRegAdd + j) = chapter_basic(i) - 1 + NumRegTemp(j) ' Get all the index into an array
            Next
        Next
        ' Prepare for test
        Dim Sql As String
        Dim cmd As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        ' Empties temp so it holds only this test's questions.
        Sql = "delete * from temp"
        cmd = New OleDb.OleDbCommand(Sql, dbConnection)
        cmd.ExecuteNonQuery()
        For k = 0 To Number_OfTestItems - 1
            Sql = "insert into temp select * from exam where ID=?"
            cmd = New OleDb.OleDbCommand(Sql, dbConnection)
            ' OleDb binds ? placeholders by position, so the parameter's name has no effect.
            cmd.Parameters.AddWithValue("@ID", NumReg(k))
            cmd.ExecuteNonQuery()
        Next
        da = New OleDb.OleDbDataAdapter("select * from temp", dbConnection)
        Test_dset.Clear()
        da.Fill(Test_dset, "New_Test")

        ' Column layout used here and in cmdNext_Click: 2 question text, 3 to 6 options A to D, 7
        ' correct letter, 8 image bytes.
        txtItems.Text = Test_dset.Tables("New_Test").Rows(0)(2)
        txtOptionA.Text = Test_dset.Tables("New_Test").Rows(0)(3)
        txtOptionB.Text = Test_dset.Tables("New_Test").Rows(0)(4)
        ' An empty column 5 marks a two-option question, so C and D are hidden.
        If (Test_dset.Tables("New_Test").Rows(0)(5).ToString <> "") Then
            txtOptionC.Text = Test_dset.Tables("New_Test").Rows(0)(5)
            txtOptionD.Text = Test_dset.Tables("New_Test").Rows(0)(6)
        Else
            rbnOptionC.Visible = False
            rbnOptionD.Visible = False
            txtOptionC.Visible = False
            txtOptionD.Visible = False

        End If
        If (Test_dset.Tables("New_Test").Rows(0)(8).ToString <> "") Then
            picImage.Visible = True
            ' The stored bytes are wrapped in a MemoryStream so Image.FromStream can decode them.
            Dim imgBytes() As Byte = CType(Test_dset.Tables("New_Test").Rows(0)(8), Byte())
            Dim destStream As New MemoryStream(imgBytes)
            picImage.Image = System.Drawing.Image.FromStream(destStream)
        End If
        Num_in_Test = 1
        lbl_NumInTest.Text = "第" + CStr(Num_in_Test) + "题："
        Score = 0
    End Sub
    Function getRnd(ByVal N As Integer, ByVal M As Integer) As Integer
        ' Rnd returns a value in [0,1), so the result spans N..M inclusive; with N=1, M=258 a draw
        ' of 0.999 gives Int(257.74)+1 = 258.
        Return CInt(Int(Rnd() * (M - N + 1)) + N)
    End Function

    ''' <summary>
    ''' Shows the running assembly's name, version and the application's company name in one message
    ''' box.
    ''' </summary>
    Private Sub DynamicAboutBox()
        Dim assemblyInfo As System.Reflection.Assembly
        assemblyInfo = System.Reflection.Assembly.GetExecutingAssembly
        Dim assemblyNameInfo As System.Reflection.AssemblyName = assemblyInfo.GetName
        Dim strDisplay As String
        strDisplay = "程序: " + assemblyNameInfo.Name + ControlChars.NewLine
        strDisplay = strDisplay + "版本: " + assemblyNameInfo.Version.ToString + ControlChars.NewLine
        strDisplay = strDisplay + "公司: " + Application.CompanyName + ControlChars.NewLine
        MessageBox.Show(strDisplay)
    End Sub

    ''' <summary>
    ''' Draws Counter distinct values in N..M by redrawing a slot until it differs from every
    ''' earlier slot.
    ''' </summary>
    Function getArrRndNR(ByVal Counter As Integer, ByVal N As Integer, ByVal M As Integer) As Integer()
        ' The array has Counter+1 slots and the last stays 0; with N=1 that zero cannot clash with
        ' a drawn value.
        Dim RndArray(Counter) As Integer
        Dim i As Integer = 0
        ' Counter must not exceed M-N+1, otherwise no unused value remains and the loop keeps
        ' drawing.
        Do While i < Counter
            RndArray(i) = getRnd(N, M)
            Dim bDuplicate As Boolean = False
            For k As Integer = 0 To i - 1
                If RndArray(k) = RndArray(i) Then
                    bDuplicate = True
                    Exit For
                End If
            Next
            If Not (bDuplicate) Then
                i = i + 1
            End If
        Loop
        Return RndArray
    End Function

    ''' <summary>
    ''' Returns True if any value in s occurs more than once; the trailing zero slot is checked as
    ''' well.
    ''' </summary>
    Private Function IsDup(ByVal s() As Integer) As Boolean
        Dim i As Integer
        For Each i In s
            ' compare the indexes of all occurrences of i; if they differ
            ' then i occurs in s more than once
            If Array.IndexOf(s, i) <> Array.LastIndexOf(s, i) Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Grades the question on screen, then either shows the next row or ends the test after
    ''' question 100.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Dim Answer As String
        If rbnOptionA.Checked Then
            Answer = "A"
        ElseIf rbnOptionB.Checked Then
            Answer = "B"
        ElseIf rbnOptionC.Checked Then
            Answer = "C"
        ElseIf rbnOptionD.Checked Then
            Answer = "D"
        Else
            Answer = "No Answer"
        End If

        ' Cleared after the answer is read, so the next question starts with nothing selected.
        rbnOptionA.Checked = False
        rbnOptionB.Checked = False
        rbnOptionC.Checked = False
        rbnOptionD.Checked = False
        ' Hidden each time and shown again only if the next row has image bytes.
        picImage.Visible = False

        ' Row Num_in_Test - 1 is the question just answered; an unanswered question yields "No
        ' Answer".
        If Answer = Test_dset.Tables("New_Test").Rows(Num_in_Test - 1)(7) Then
            Score = Score + 1
        End If
        lblScore.Text = "现得分：" + CStr(Score)
        ' While fewer than 100 questions have been shown, row Num_in_Test is the next one.
        If (Num_in_Test < 100) Then
            txtItems.Text = Test_dset.Tables("New_Test").Rows(Num_in_Test)(2)
            txtOptionA.Text = Test_dset.Tables("New_Test").Rows(Num_in_Test)(3)
            txtOptionB.Text = Test_dset.Tables("New_Test").Rows(Num_in_Test)(4)
            ' C and D are made visible again here because a previous two-option question may have
            ' hidden them.
            If (Test_dset.Tables("New_Test").Rows(Num_in_Test)(5).ToString <> "") Then
                rbnOptionC.Visible = True
                rbnOptionD.Visible = True
                txtOptionC.Visible = True
                txtOptionD.Visible = True

                txtOptionC.Text = Test_dset.Tables("New_Test").Rows(Num_in_Test)(5)
                txtOptionD.Text = Test_dset.Tables("New_Test").Rows(Num_in_Test)(6)
            Else
                rbnOptionC.Visible = False
                rbnOptionD.Visible = False
                txtOptionC.Visible = False
                txtOptionD.Visible = False
            End If
            If (Test_dset.Tables("New_Test").Rows(Num_in_Test)(8).ToString <> "") Then
                picImage.Visible = True
                Dim imgBytes() As Byte = CType(Test_dset.Tables("New_Test").Rows(Num_in_Test)(8), Byte())
                Dim destStream As New MemoryStream(imgBytes)
                picImage.Image = System.Drawing.Image.FromStream(destStream)
            End If

            Num_in_Test = Num_in_Test + 1
            lbl_NumInTest.Text = "第" + CStr(Num_in_Test) + "题："

        Else
            ' The pass mark is 90 or more correct out of 100.
            If Score > 89 Then
                MsgBox("您的分数为" + CStr(Score) + "分。恭喜您通过考试！")
            Else
                MsgBox("您的分数为" + CStr(Score) + "分。很遗憾，您没有通过！下次努力！！！")
            End If
            cmdNext.Visible = False
            cmdRedo.Visible = True
            ' Closed here so that Redo's GenTest can open the connection again.
            dbConnection.Close()
        End If

    End Sub

    Private Sub In_Test()

    End Sub

    ''' <summary>
    ''' Generates a new test with new random questions and hides Redo until that test is finished.
    ''' </summary>
    Private Sub cmdRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRedo.Click
        GenTest()
        cmdRedo.Visible = False
    End Sub
End Class
