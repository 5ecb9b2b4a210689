''' <summary>
''' Navigation form whose button handlers each close it; three of them then open a fresh instance of
''' another form (Form1, stahlblechring or futter), while Button3 only closes.
''' </summary>
Public Class nachzug
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
        ' The handler keeps running after Close, so a new Form1 is created each time rather than
        ' reusing an earlier one.
        Dim startForm = New Form1()
        startForm.Show()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Me.Close()
        Dim ringForm = New stahlblechring()
        ringForm.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim futterForm = New futter()
        futterForm.Show()
    End Sub


End Class
