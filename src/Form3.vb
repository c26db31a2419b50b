''' <summary>
''' Asks who is tenpai at a draw: the check boxes take the main window's four player names in seat
''' order, and OK hands the number checked to Form1 and closes with OK.
''' </summary>
Public Class Form3
    Private Form1 As Form1

    Public Sub New(ByVal fr As Form1)
        Me.Form1 = fr
        InitializeComponent()
        CheckBox1.Text = fr.TextBox1.Text
        CheckBox2.Text = fr.TextBox6.Text
        CheckBox3.Text = fr.TextBox7.Text
        CheckBox4.Text = fr.TextBox8.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 reads the number of tenpai players back from its Label3 as Ry.
        Dim Ry As Integer = 0
        ' None checked gives 0, all four give 4.
        For Each box As CheckBox In New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4}
            If box.Checked = True Then
                Ry = Ry + 1
            End If
        Next
        Me.Form1.LabelText = Ry
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
