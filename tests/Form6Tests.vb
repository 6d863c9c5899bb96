''' <summary>
''' Form6's five outputs and the rules they rest on, each reached as a person reaches it: a client
''' chosen in Start, that client's exam in Form4, then an option and Print/Preview in Form6.
''' </summary>
Public Class Form6Tests
    Private ReadOnly output As String = Path.Combine(Path.GetTempPath(), "XAMNLite.Tests", "out")

    ''' <summary>
    ''' Jane Doe (client 1) took test 7, Honesty, and answered its five questions; Rick Roe (client
    ''' 2) took test 8 and gave one answer to test 7, which Jane's results must not count.
    ''' </summary>
    Private Sub Fill(ByVal score As Integer)
        NewDatabase()
        Exec("insert into Clients (ClientID, LName, FName, DOB) values (?, ?, ?, ?)", 1, "Doe", "Jane", "1980-02-03")
        Exec("insert into Clients (ClientID, LName, FName, DOB) values (?, ?, ?, ?)", 2, "Roe", "Rick", "1975-11-30")
        ' The score argument is 1 in most tests and 0 in the test that expects reports with no
        ' Score line.
        Exec("insert into tests (testid, testname, Score) values (?, ?, ?)", 7, "Honesty", score)
        ' ExamID equals the test id of each client's exam, 7 and 8, and the Form4 test reads these
        ' ids back.
        Exec("insert into ExamsTaken (ExamID, ClientID, ExamName, StartDate) values (?, ?, ?, ?)", 7, 1, "Honesty", "2026-12-01")
        Exec("insert into ExamsTaken (ExamID, ClientID, ExamName, StartDate) values (?, ?, ?, ?)", 8, 2, "Calm", "2026-12-02")
        ' QNo, question, NN, TF, note, IFT, IFF, Jane's answer
        Dim questions(,) As Object = {
            {1, "Q one", 1, "T", "Alpha.", 3, 0, "True"},
            {2, "Q two", 1, "T", "Bravo.", 0, 1, "False"},
            {3, "Q three", 1, "F", "Charlie.", 2, 5, "False"},
            {4, "Q four", 0, "T", "Delta.", 4, 0, "True"},
            {5, "Q five", 1, "F", "Echo.", 1, 0, "True"}}
        For q As Integer = 0 To 4
            Exec("insert into Questions (QNo, TestID, Question, NN, TF, Nar, IFT, IFF) values (?, 7, ?, ?, ?, ?, ?, ?)",
                 questions(q, 0), questions(q, 1), questions(q, 2), questions(q, 3), questions(q, 4), questions(q, 5), questions(q, 6))
        Next
        ' The answers go in from question 5 down to question 1, so a report that lists them from 1
        ' to 5 must order them by QNo and not by the order they were inserted.
        For q As Integer = 4 To 0 Step -1
            Exec("insert into Responses (TestID, QNo, Response, ClientID) values (7, ?, ?, 1)", questions(q, 0), questions(q, 7))
        Next
        ' If this row were counted, the header would read True Answers: 4 instead of 3.
        Exec("insert into Responses (TestID, QNo, Response, ClientID) values (7, 1, 'True', 2)")
        ' The save tests write into this folder, so it must exist before a save dialog is
        ' answered.
        Directory.CreateDirectory(output)
    End Sub

    ''' <summary>
    ''' Opens Start with its first client, then Form4 with that client's exam, then Form6; choose sets
    ''' the options there before Print/Preview. A save dialog is answered with the file saveAs.
    ''' </summary>
    Private Sub Produce(ByVal choose As Action(Of Form6), Optional ByVal saveAs As String = Nothing)
        Dim forms = MyProject.Forms
        forms.Start.Show()
        ' When Start is first shown its current row is 0, which is Jane, so Form4 opens filtered
        ' to her exam.
        forms.Start.Button1.PerformClick()
        forms.Form4.Button1.PerformClick()
        ' The handler is added before the click because the modal dialog blocks PerformClick until
        ' it is answered.
        If saveAs IsNot Nothing Then AnswerSave(forms.Form6.SaveFileDialog1, saveAs)
        choose(forms.Form6)
        ' Button1 on Form6 is Print/Preview. Text reports fill Form2, while the export and CSV
        ' options go through the save dialog.
        forms.Form6.Button1.PerformClick()
    End Sub

    Private Function Report(ByVal choose As Action(Of Form6)) As String
        Produce(choose)
        ' The report is read after Print/Preview returns.
        Return MyProject.Forms.Form2.RichTextBox1.Text
    End Function

    ''' <summary>
    ''' Every text report opens with these lines in this order. The counts 3 and 2 come from Jane's
    ''' answers: True, False, False, True, True.
    ''' </summary>
    Private Shared ReadOnly Header() As String = {"Honesty Results", "Name: Doe, Jane", "Date of Birth: 1980-02-03", "Examination Date: 2026-12-01", "True Answers: 3", "False Answers: 2"}

    <Fact>
    Public Sub SummaryShowsCountsScoreAndTheNotesWhoseAnswerMatchesTF()
        Fill(1)
        OnOwnThread(Sub()
                        Dim text = Report(Sub(f) f.RadioButton1.Checked = True)
                        ' Each answer earns its IFT points when True and its IFF points when
                        ' False, so the score is 3 + 1 + 5 + 4 + 1 = 14. The notes follow, each
                        ' ending in two spaces.
                        InOrder(text, Header.Concat({"Score: 14", "Notes", "Alpha.  Charlie.  "}).ToArray())
                        ' A numbered line here would mean the summary had listed answers, and only
                        ' the other reports do that.
                        Assert.DoesNotContain("1.  ", text)
                        ' Alpha and Charlie are the notes whose answer equals TF. Delta matches TF
                        ' too but has NN 0, and the answers for Bravo and Echo do not match TF.
                        For Each note In {"Bravo.", "Delta.", "Echo."}
                            Assert.DoesNotContain(note, text)
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub ResponsesListsEachAnswerThenNotesThenScore()
        Fill(1)
        OnOwnThread(Sub()
                        Dim text = Report(Sub(f) f.RadioButton3.Checked = True)
                        ' Unlike the summary, this report puts the score after the notes.
                        InOrder(text, Header.Concat({"1.  True", "2.  False", "3.  False", "4.  True", "5.  True", "Notes", "Alpha.  Charlie.  ", "Score: 14"}).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub CompleteListsEachQuestionThenScoreThenNotes()
        Fill(1)
        OnOwnThread(Sub()
                        Dim text = Report(Sub(f) f.RadioButton4.Checked = True)
                        ' Each line pairs the question text with Jane's answer, and here the score
                        ' comes before the notes.
                        InOrder(text, Header.Concat({"1.  Q one - True", "2.  Q two - False", "3.  Q three - False", "4.  Q four - True", "5.  Q five - True", "Score: 14", "Notes", "Alpha.  Charlie.  "}).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesOneLetterALineOrAllOnOneLineAndNothingWhenCancelled()
        Fill(1)
        Dim multi = Path.Combine(output, "multi.txt")
        Dim oneLine = Path.Combine(output, "oneLine.txt")
        File.Delete(multi)
        File.Delete(oneLine)
        OnOwnThread(Sub()
                        ' CheckBox1 is left as the form has it, and the assertion below expects
                        ' that setting to give one letter per line.
                        Produce(Sub(f) f.RadioButton2.Checked = True, multi)
                        Produce(Sub(f)
                                    f.RadioButton2.Checked = True
                                    f.CheckBox1.Checked = False
                                End Sub, oneLine)
                        ' Cancel is pressed for the third run. That run must raise nothing,
                        ' because OnOwnThread rethrows any failure, and it must leave both files
                        ' as the first two runs wrote them.
                        AnswerSave(MyProject.Forms.Form6.SaveFileDialog1, Nothing)
                        Produce(Sub(f)
                                    f.RadioButton2.Checked = True
                                    f.CheckBox1.Checked = True
                                End Sub)
                    End Sub)
        ' T and F are the first letters of Jane's answers, taken in QNo order.
        Assert.Equal({"T", "F", "F", "T", "T"}, File.ReadAllLines(multi))
        Assert.Equal({"TFFTT"}, File.ReadAllLines(oneLine))
    End Sub

    <Fact>
    Public Sub CsvWritesTheHeaderAndEachAnswerWithItsPointsQuotingAQuestionWithAComma()
        Fill(1)
        Dim csv = Path.Combine(output, "results.csv")
        File.Delete(csv)
        ' A comma inside a question checks that the CSV writer puts that field in quotes.
        Exec("update Questions set Question = 'Q two, or not' where QNo = 2")
        OnOwnThread(Sub() Produce(Sub(f) f.RadioButton5.Checked = True, csv))
        ' The header has a space after each comma, but the data rows do not. Points follows the
        ' response: question 2 was answered False, so it scores its IFF of 1.
        Assert.Equal({"QNo, Question, Response, Points", "1,Q one,True,3", "2,""Q two, or not"",False,1", "3,Q three,False,5", "4,Q four,True,4", "5,Q five,True,1"}, File.ReadAllLines(csv))
    End Sub

    <Fact>
    Public Sub ACancelledCsvSaveLeavesTheFileSavedBeforeAsItWas()
        Fill(1)
        Dim csv = Path.Combine(output, "kept.csv")
        File.Delete(csv)
        Dim saved As String = Nothing
        OnOwnThread(Sub()
                        Produce(Sub(f) f.RadioButton5.Checked = True, csv)
                        saved = File.ReadAllText(csv)
                        Dim forms = MyProject.Forms
                        ' Selecting row 1, which is Rick, makes the second run about a different
                        ' client, and that run's save is cancelled.
                        forms.Start.DataGridView1.CurrentCell = forms.Start.DataGridView1.Item(0, 1)
                        AnswerSave(forms.Form6.SaveFileDialog1, Nothing)
                        Produce(Sub(f) f.RadioButton5.Checked = True)
                    End Sub)
        Assert.Equal(saved, File.ReadAllText(csv))
    End Sub

    <Fact>
    Public Sub ReportsHaveNoScoreLineWhenTheTestIsNotScored()
        Fill(0)
        OnOwnThread(Sub()
                        ' Radios 1, 3 and 4 choose the text reports, and each radio is found by
                        ' its control name.
                        For Each radio In {1, 3, 4}
                            Dim text = Report(Sub(f) CType(f.Controls("RadioButton" & radio), RadioButton).Checked = True)
                            ' The counts and notes do not depend on the Score column; only the
                            ' score line does.
                            InOrder(text, "True Answers: 3", "Notes", "Alpha.  Charlie.  ")
                            Assert.DoesNotContain("Score:", text)
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form4ListsTheExamsOfTheClientChosenEachTimeItOpens()
        Fill(1)
        OnOwnThread(Sub()
                        Dim forms = MyProject.Forms
                        forms.Start.Show()
                        Dim exams As New List(Of String)
                        ' Rick's row comes first and Jane's second, so a Form4 that kept its first
                        ' list would show Calm for both rows.
                        For Each row In {1, 0}
                            forms.Start.DataGridView1.CurrentCell = forms.Start.DataGridView1.Item(0, row)
                            forms.Start.Button1.PerformClick()
                            For Each exam As DataGridViewRow In forms.Form4.DataGridView1.Rows
                                exams.Add(row & ":" & exam.Cells(0).Value & "/" & exam.Cells(3).Value)
                            Next
                        Next
                        ' Each client gets exactly one exam, because the ClientID filter drops the
                        ' other client's row each time.
                        Assert.Equal({"1:Calm/8", "0:Honesty/7"}, exams)
                    End Sub)
    End Sub
End Class
