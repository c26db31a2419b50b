Public Class Form4

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 gives no reference to itself, so the points per counter go to the running main
        ' window through its default instance. Form1 reads TextBox1 itself.
        Form1.LabelText = TextBox2.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
