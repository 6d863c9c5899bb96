''' <summary>
''' Loads every Clients row into the form's dataset when the form opens. Its button closes Form4 and
''' then shows it again, so Form4 runs its Load once more and lists the exams of the client selected
''' now.
''' </summary>
Public Class Start
    Private Sub Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        data.Connect()
        data.sel("select * from Clients")
        Me.DataDataSet.Clients.Load(data.dr)
        data.Disconnect()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form4.Close()
        Form4.Show()
    End Sub
End Class
