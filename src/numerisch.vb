''' <summary>
''' A navigation menu: each handled click closes this form and, except for Button3, creates and
''' shows a new instance of another form, passing it no data.
''' </summary>
Public Class numerisch

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        ' Each click builds a fresh Form1 rather than reusing any instance already open.
        Dim f2 As New Form1
        f2.Show()
    End Sub

    ''' <summary>
    ''' Closes this form without opening a replacement.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.Close()
        Dim f2 As New walzenlauf
        f2.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim f2 As New cnc_umformung
        f2.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.Close()
        Dim f2 As New drueckkurven1
        f2.Show()
    End Sub

    ''' <summary>
    ''' The label works as a link too, opening a new Textanzeige.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Me.Close()
        Dim f2 As New Textanzeige
        f2.Show()
    End Sub
End Class
