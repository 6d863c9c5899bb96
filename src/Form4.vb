Public Class Form4
    ''' <summary>
    ''' Lists the exams of the client selected in Start. Start closes and reopens this form each time,
    ''' so the list follows the client.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        i = Start.DataGridView1.CurrentRow.Index
        data.Connect()
        data.sel("select * from ExamsTaken")
        Me.DataDataSet.ExamsTaken.Load(data.dr)
        data.Disconnect()
        Me.ExamsTakenBindingSource.Filter = "ClientID=" & Start.DataGridView1.Item(3, i).Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form6.Show()
    End Sub
End Class
