' Builds reports of one client's true/false responses to one test. The test ID comes from the
' current row of Form4's grid and the client ID from the current row of Start's grid, both in
' column 3. Button1 picks a report by checking each radio button in turn: three variants fill
' Form2's rich text box, and two write a text or CSV file. All queries go through the shared data
' object, where sel refills reader dr and selb refills reader drb. The nested loops read drb for
' each dr row, relying on the two readers staying separate.
Imports System.IO
Public Class Form6
    ''' <summary>
    ''' Each radio button is tested separately, so the result does not depend on their order. Both
    ''' grids need a current row before this runs. Me.Hide at the end also runs after the display
    ''' reports and after a cancelled CSV save, because CSV exits only itself. A cancelled letters
    ''' save exits here, so the form stays visible.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts as Nothing. VB's & treats Nothing as an empty string, so the first append gives
        ' just that letter.
        Dim letters As String
        data.Connect()
        Dim i As Integer
        i = Form4.DataGridView1.CurrentRow.Index
        Dim tid As Integer
        Dim cid As Integer
        ' Column 3 holds the ID, and the cell's Value is converted implicitly to Integer.
        tid = Form4.DataGridView1.Item(3, i).Value
        i = Start.DataGridView1.CurrentRow.Index
        cid = Start.DataGridView1.Item(3, i).Value
        If RadioButton1.Checked = True Then
            summary()
        End If
        If RadioButton2.Checked = True Then
            SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            SaveFileDialog1.DefaultExt = "*.txt"
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
            ' Sorting by QNo keeps the letters in question order.
            data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " Order By QNo ASC")
            ' FileMode.Create replaces any existing file at the chosen path.
            Dim fs1 As New FileStream(SaveFileDialog1.FileName, FileMode.Create, FileAccess.Write)
            Dim sw1 As New StreamWriter(fs1)
            While data.dr.Read
                Dim letter As String
                ' Only the exact text "True" becomes T. Any other stored value, "False" included,
                ' becomes F.
                If data.dr.Item("Response") = "True" Then
                    letter = "T"
                Else
                    letter = "F"
                End If
                ' CheckBox1 picks the layout. For responses True, False, True, unchecked gives one
                ' line "TFT" and checked gives three lines T, F, T.
                If CheckBox1.Checked = False Then
                    letters = letters & letter
                End If
                If CheckBox1.Checked = True Then
                    sw1.WriteLine(letter)
                End If
            End While
            If CheckBox1.Checked = False Then
                ' With no response rows, letters is still Nothing and an empty line is written.
                sw1.WriteLine(letters)
            End If
            ' Closing the writer flushes it and closes fs1, so the file is complete only after
            ' this line.
            sw1.Close()
            data.Disconnect()
        End If
        If RadioButton3.Checked = True Then
            Complete()
        End If
        If RadioButton4.Checked = True Then
            QComplete()
        End If
        If RadioButton5.Checked = True Then
            CSV()
        End If
        Me.Hide()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' CheckBox1 only affects the letters export. Each of the other radio buttons' handlers
        ' disables it again.
        CheckBox1.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        CheckBox1.Enabled = False
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        CheckBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows the full report in Form2: heading, client details, counts, every response, notes, then
    ''' the score when scoring is on.
    ''' </summary>
    Public Sub Complete()
        data.Connect()
        Dim i As Integer
        Dim tid As Integer
        Dim cid As Integer
        Dim edate As String
        Dim fname As String
        Dim lname As String
        Dim dob As String
        Dim scoring As Integer
        i = Form4.DataGridView1.CurrentRow.Index
        tid = Form4.DataGridView1.Item(3, i).Value
        i = Start.DataGridView1.CurrentRow.Index
        cid = Start.DataGridView1.Item(3, i).Value
        ' Reads Form4's current row again because i was overwritten with Start's row index.
        i = Form4.DataGridView1.CurrentRow.Index
        Dim tname As String
        tname = Form4.DataGridView1.Item(0, i).Value
        Dim sql As String
        ' If several Clients rows match, the last one read supplies the name and birth date. If
        ' none match, they stay Nothing and print as blank.
        sql = "select * from Clients where ClientID=" & cid
        data.sel(sql)
        While data.dr.Read
            fname = data.dr.Item("FNAME")
            lname = data.dr.Item("LNAME")
            dob = data.dr.Item("DOB")
        End While

        ' ExamsTaken stores the test under ExamID. The last matching StartDate wins.
        sql = "select * from ExamsTaken where ClientID=" & cid & " and ExamID=" & tid
        data.sel(sql)
        While data.dr.Read
            edate = data.dr.Item("StartDate")
        End While

        ' Clearing first means each run replaces the previous report. The font set next applies to
        ' the whole box.
        Form2.RichTextBox1.Text = ""
        Dim myfont As New Font("Arial", 14, FontStyle.Regular, GraphicsUnit.Point)

        Form2.RichTextBox1.Font = myfont
        ' SelectionAlignment set before AppendText applies to the text appended after it, so only
        ' the heading is centred.
        Form2.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Form2.RichTextBox1.AppendText(tname & " Results" & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
        Form2.RichTextBox1.AppendText("Name: " & lname & ", " & fname & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("Date of Birth: " & dob & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("Examination Date: " & edate & Environment.NewLine & Environment.NewLine)

        ' Counts matching rows by reading them one by one. A response stored as anything other
        ' than "True" or "False" is counted in neither total.
        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " and Response='True' order by QNo ASC")
        Dim trues As Integer
        trues = 0
        While data.dr.Read
            trues = trues + 1
        End While

        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " and Response='False' order by QNo ASC")
        Dim falses As Integer
        falses = 0
        While data.dr.Read
            falses = falses + 1
        End While
        Form2.RichTextBox1.AppendText("True Answers: " & trues.ToString() & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("False Answers: " & falses.ToString() & Environment.NewLine & Environment.NewLine)


        ' Lists each response as its number and stored text, for example "3.  True", with a blank
        ' line after each.
        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " order by QNo ASC")
        Dim response As String
        While data.dr.Read
            Form2.RichTextBox1.AppendText(data.dr.Item("QNo") & ".  " & data.dr.Item("Response") + Environment.NewLine + Environment.NewLine)
        End While
        Dim tempans As String
        Form2.RichTextBox1.AppendText("Notes" & Environment.NewLine & Environment.NewLine)
        data.Connect()
        data.sel("Select * from Questions where NN=1 and TestID=" & tid)
        ' A question flagged NN=1 adds its Nar text only when the client's answer matches TF, that
        ' is TF "T" with "True" or TF "F" with "False". Matching texts run together in one
        ' paragraph, separated by two spaces. A question that the client left unanswered adds none.
        While data.dr.Read
            ' Looks up this client's answer to the flagged question. If there are several rows,
            ' the last one read is kept.
            data.selb("Select * from Responses where ClientID=" & cid & " and TestID=" & tid & " and QNo=" & data.dr.Item("QNo"))
            ' Clearing here stops the previous question's answer from carrying over when this
            ' question has no response row.
            tempans = Nothing
            While data.drb.Read
                tempans = data.drb.Item("Response")
            End While
            If data.dr.Item("TF").ToString = "T" And tempans = "True" Then
                Form2.RichTextBox1.AppendText(data.dr.Item("Nar") & "  ")
            End If
            If data.dr.Item("TF").ToString = "F" And tempans = "False" Then
                Form2.RichTextBox1.AppendText(data.dr.Item("Nar") & "  ")
            End If
        End While
        data.sel("select * from tests Where testid=" & tid)
        While data.dr.Read
            ' Score is converted implicitly. If there are several tests rows, the last one read
            ' decides.
            scoring = data.dr.Item("Score")
        End While
        ' Scoring runs only when the test's Score column is exactly 1. With no tests row,
        ' scoring stays 0 and no score line is written.
        If scoring = 1 Then
            data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " order by QNo ASC")
            ' Starts at 0 and is never reset, because it is declared inside this block and not
            ' reused.
            Dim score As Integer
            While data.dr.Read
                response = data.dr.Item("Response")
                ' Each response adds the matching question's IFT when it reads "True" and its IFF
                ' otherwise. For example, Q1 True with IFT 2 and Q2 False with IFF 3 give a score
                ' of 5. A response with no Questions row adds nothing.
                data.selb("Select * from Questions where TestID = " & tid & " and QNo=" & data.dr.Item("QNo"))
                While data.drb.Read
                    If response = "True" Then
                        score = score + Convert.ToInt32(data.drb.Item("IFT"))
                    Else
                        score = score + Convert.ToInt32(data.drb.Item("IFF"))
                    End If
                End While
            End While
            Form2.RichTextBox1.AppendText("Score: " & score.ToString() & Environment.NewLine & Environment.NewLine)
        End If
        Form2.Show()
        data.Disconnect()
    End Sub

    ''' <summary>
    ''' Gives the same heading, details and counts as Complete without the per-question list. It
    ''' places the score before the notes, whereas Complete writes the notes first.
    ''' </summary>
    Public Sub summary()
        data.Connect()
        Dim i As Integer
        Dim tid As Integer
        Dim cid As Integer
        Dim edate As String
        Dim fname As String
        Dim lname As String
        Dim dob As String
        i = Form4.DataGridView1.CurrentRow.Index
        tid = Form4.DataGridView1.Item(3, i).Value
        i = Start.DataGridView1.CurrentRow.Index
        cid = Start.DataGridView1.Item(3, i).Value
        i = Form4.DataGridView1.CurrentRow.Index
        Dim tname As String
        tname = Form4.DataGridView1.Item(0, i).Value
        Dim sql As String
        sql = "select * from Clients where ClientID=" & cid
        data.sel(sql)
        While data.dr.Read
            fname = data.dr.Item("FNAME")
            lname = data.dr.Item("LNAME")
            dob = data.dr.Item("DOB")
        End While

        sql = "select * from ExamsTaken where ClientID=" & cid & " and ExamID=" & tid
        data.sel(sql)
        While data.dr.Read
            edate = data.dr.Item("StartDate")
        End While

        Form2.RichTextBox1.Text = ""
        Dim myfont As New Font("Arial", 14, FontStyle.Regular, GraphicsUnit.Point)

        Form2.RichTextBox1.Font = myfont
        Form2.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Form2.RichTextBox1.AppendText(tname & " Results" & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
        Form2.RichTextBox1.AppendText("Name: " & lname & ", " & fname & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("Date of Birth: " & dob & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("Examination Date: " & edate & Environment.NewLine & Environment.NewLine)

        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " and Response='True' order by QNo ASC")
        Dim trues As Integer
        trues = 0
        While data.dr.Read
            trues = trues + 1
        End While

        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " and Response='False' order by QNo ASC")
        Dim falses As Integer
        falses = 0
        While data.dr.Read
            falses = falses + 1
        End While
        Form2.RichTextBox1.AppendText("True Answers: " & trues.ToString() & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("False Answers: " & falses.ToString() & Environment.NewLine & Environment.NewLine)


        data.sel("select * from tests Where testid=" & tid)
        Dim scoring As Integer
        While data.dr.Read
            ' Uses Convert.ToInt32 here, while Complete and QComplete use implicit conversion.
            ' Both give an Integer for numeric values.
            scoring = Convert.ToInt32(data.dr.Item("Score"))
        End While
        ' The score reuses the IFT/IFF rule, so with equal data it matches the total shown by
        ' Complete and QComplete.
        If scoring = 1 Then
            data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " order by QNo ASC")
            Dim score As Integer
            Dim response As String
            While data.dr.Read
                response = data.dr.Item("Response")
                data.selb("Select * from Questions where TestID = " & tid & " and QNo=" & data.dr.Item("QNo"))
                While data.drb.Read
                    If response = "True" Then
                        score = score + Convert.ToInt32(data.drb.Item("IFT"))
                    Else
                        score = score + Convert.ToInt32(data.drb.Item("IFF"))
                    End If
                End While
            End While
            Form2.RichTextBox1.AppendText("Score: " & score.ToString() & Environment.NewLine & Environment.NewLine)
        End If
        Dim tempans As String
        ' The Notes heading is written even when no flagged question matches, leaving the section
        ' empty.
        Form2.RichTextBox1.AppendText("Notes" & Environment.NewLine & Environment.NewLine)
        data.Connect()
        data.sel("Select * from Questions where NN=1 and TestID=" & tid)
        While data.dr.Read
            data.selb("Select * from Responses where ClientID=" & cid & " and TestID=" & tid & " and QNo=" & data.dr.Item("QNo"))
            tempans = Nothing
            While data.drb.Read
                tempans = data.drb.Item("Response")
            End While
            If data.dr.Item("TF").ToString = "T" And tempans = "True" Then
                Form2.RichTextBox1.AppendText(data.dr.Item("Nar") & "  ")
            End If
            If data.dr.Item("TF").ToString = "F" And tempans = "False" Then
                Form2.RichTextBox1.AppendText(data.dr.Item("Nar") & "  ")
            End If
        End While
        Form2.Show()
        data.Disconnect()
    End Sub

    ''' <summary>
    ''' Like Complete, but each listed response also shows its question text, and the score comes
    ''' before the notes.
    ''' </summary>
    Public Sub QComplete()
        data.Connect()
        Dim i As Integer
        Dim tid As Integer
        Dim cid As Integer
        Dim edate As String
        Dim fname As String
        Dim lname As String
        Dim dob As String
        Dim scoring As Integer
        i = Form4.DataGridView1.CurrentRow.Index
        tid = Form4.DataGridView1.Item(3, i).Value
        i = Start.DataGridView1.CurrentRow.Index
        cid = Start.DataGridView1.Item(3, i).Value
        i = Form4.DataGridView1.CurrentRow.Index
        Dim tname As String
        tname = Form4.DataGridView1.Item(0, i).Value
        Dim sql As String
        sql = "select * from Clients where ClientID=" & cid
        data.sel(sql)
        While data.dr.Read
            fname = data.dr.Item("FNAME")
            lname = data.dr.Item("LNAME")
            dob = data.dr.Item("DOB")
        End While

        sql = "select * from ExamsTaken where ClientID=" & cid & " and ExamID=" & tid
        data.sel(sql)
        While data.dr.Read
            edate = data.dr.Item("StartDate")
        End While

        Form2.RichTextBox1.Text = ""
        Dim myfont As New Font("Arial", 14, FontStyle.Regular, GraphicsUnit.Point)

        Form2.RichTextBox1.Font = myfont
        Form2.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Form2.RichTextBox1.AppendText(tname & " Results" & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
        Form2.RichTextBox1.AppendText("Name: " & lname & ", " & fname & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("Date of Birth: " & dob & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("Examination Date: " & edate & Environment.NewLine & Environment.NewLine)

        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " and Response='True' order by QNo ASC")
        Dim trues As Integer
        trues = 0
        While data.dr.Read
            trues = trues + 1
        End While

        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " and Response='False' order by QNo ASC")
        Dim falses As Integer
        falses = 0
        While data.dr.Read
            falses = falses + 1
        End While
        Form2.RichTextBox1.AppendText("True Answers: " & trues.ToString() & Environment.NewLine & Environment.NewLine)
        Form2.RichTextBox1.AppendText("False Answers: " & falses.ToString() & Environment.NewLine & Environment.NewLine)


        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " order by QNo ASC")
        ' Declared outside the loop. When a response has no Questions row, the line shows the
        ' previous response's question text.
        Dim question As String
        While data.dr.Read
            data.selb("Select * from Questions where TestID = " & tid & " and QNo=" & data.dr.Item("QNo"))
            While data.drb.Read
                question = data.drb.Item("Question")
            End While
            ' Gives lines such as "4.  question text - False". The + operators join strings here
            ' just as & does.
            Form2.RichTextBox1.AppendText(data.dr.Item("QNo") & ".  " & question & " - " & data.dr.Item("Response") + Environment.NewLine + Environment.NewLine)
        End While
        Dim tempans As String

        data.sel("select * from tests Where testid=" & tid)
        While data.dr.Read
            scoring = data.dr.Item("Score")
        End While
        ' Scoring is on only when the tests row's Score is exactly 1, as in the other display
        ' reports.
        If scoring = 1 Then

            data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " order by QNo ASC")
            Dim score As Integer
            Dim response As String
            While data.dr.Read
                response = data.dr.Item("Response")
                data.selb("Select * from Questions where TestID = " & tid & " and QNo=" & data.dr.Item("QNo"))
                While data.drb.Read
                    If response = "True" Then
                        score = score + Convert.ToInt32(data.drb.Item("IFT"))
                    Else
                        score = score + Convert.ToInt32(data.drb.Item("IFF"))
                    End If
                End While
            End While
            Form2.RichTextBox1.AppendText("Score: " & score.ToString() & Environment.NewLine & Environment.NewLine)
        End If
        ' The notes follow the same TF and response matching as Complete and summary.
        Form2.RichTextBox1.AppendText("Notes" & Environment.NewLine & Environment.NewLine)
        data.Connect()
        data.sel("Select * from Questions where NN=1 and TestID=" & tid)
        While data.dr.Read
            data.selb("Select * from Responses where ClientID=" & cid & " and TestID=" & tid & " and QNo=" & data.dr.Item("QNo"))
            tempans = Nothing
            While data.drb.Read
                tempans = data.drb.Item("Response")
            End While
            If data.dr.Item("TF").ToString = "T" And tempans = "True" Then
                Form2.RichTextBox1.AppendText(data.dr.Item("Nar") & "  ")
            End If
            If data.dr.Item("TF").ToString = "F" And tempans = "False" Then
                Form2.RichTextBox1.AppendText(data.dr.Item("Nar") & "  ")
            End If
        End While
        Form2.Show()
        data.Disconnect()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        CheckBox1.Enabled = False
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        CheckBox1.Enabled = False
    End Sub
    ''' <summary>
    ''' Writes one CSV row per response in QNo order with the question text and points earned. A
    ''' cancelled dialog returns only from here, so Button1_Click still hides the form.
    ''' </summary>
    Public Sub CSV()
        data.Connect()
        Dim i As Integer
        i = Form4.DataGridView1.CurrentRow.Index
        Dim tid As Integer
        Dim cid As Integer
        tid = Form4.DataGridView1.Item(3, i).Value
        i = Start.DataGridView1.CurrentRow.Index
        cid = Start.DataGridView1.Item(3, i).Value
        SaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
        SaveFileDialog1.DefaultExt = "*.csv"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        data.sel("select * from Responses where TestID=" & tid & " and ClientID=" & cid & " Order By QNo ASC")

        Dim fs1 As New FileStream(SaveFileDialog1.FileName, FileMode.Create, FileAccess.Write)
        Dim sw1 As New StreamWriter(fs1)
        ' The header has spaces after its commas, so its column names after the first begin with a
        ' space.
        sw1.WriteLine("QNo, Question, Response, Points")
        Dim question As String
        ' Holds IFT or IFF as text, written exactly as stored.
        Dim points As String
        While data.dr.Read
            ' If no Questions row matches, question and points keep the values from the previous
            ' response.
            data.selb("Select * from Questions where TestID = " & tid & " and QNo=" & data.dr.Item("QNo"))
            While data.drb.Read
                question = data.drb.Item("Question")
                ' A question holding a comma, a quote or a line break is quoted, its quotes doubled.
                If question.IndexOfAny((",""" & vbCrLf).ToCharArray()) >= 0 Then question = """" & question.Replace("""", """""") & """"
                ' Points follow the scoring rule: IFT for an exact "True", IFF for anything else.
                If data.dr.Item("Response") = "True" Then
                    points = data.drb.Item("IFT")
                Else
                    points = data.drb.Item("IFF")
                End If
            End While
            ' Produces rows like "3,Question text,True,2". Only the question field is quoted, so
            ' the other fields are written as stored.
            sw1.WriteLine(data.dr.Item("QNo") & "," & question & "," & data.dr.Item("Response") & "," & points)
        End While
        sw1.Close()
        data.Disconnect()
    End Sub

    ''' <summary>
    ''' Does nothing on load, so CheckBox1 starts in whatever enabled state the form designer set.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
