Namespace My
    ''' <summary>
    ''' The first Form1 is the main form and only hides when it opens a page (see Form1_FormClosing),
    ''' because Mono's Visual Basic run-time ends the program when the main form closes. It is
    ''' closed here, and the program ends, once no window is visible.
    ''' </summary>
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.Idle, AddressOf Leerlauf
        End Sub

        Private Sub Leerlauf(ByVal sender As Object, ByVal e As EventArgs)
            For Each f As Form In OpenForms
                If f.Visible Then Return
            Next
            RemoveHandler System.Windows.Forms.Application.Idle, AddressOf Leerlauf
            MainForm.Close()
        End Sub
    End Class
End Namespace
