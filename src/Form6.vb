Public Class Form6
    Private Form2 As Form2

    Public Sub New(ByVal fr As Form2)
        ' The ron dialog that opened this one. OK writes the fu into its Label4.
        Me.Form2 = fr
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fu of a hand won by ron: 20 to start and 10 more for a closed hand. Each set adds by its
    ''' kind, in the order of NumericUpDown1 to 8: open triplet 2 (4 of terminals or honours),
    ''' closed triplet 4 (8), open quad 8 (16), closed quad 16 (32). A pair of dragons or a
    ''' value wind and a wait on a single tile add 2 each. The total is rounded up to the next 10.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sets() As NumericUpDown = {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, NumericUpDown5, NumericUpDown6, NumericUpDown7, NumericUpDown8}
        Dim setHu() As Integer = {2, 4, 4, 8, 8, 16, 16, 32}
        Dim hu As Integer = 20
        If CheckBox1.Checked = True Then
            hu = hu + 10
        End If
        For i As Integer = 0 To sets.Length - 1
            hu = hu + sets(i).Value * setHu(i)
        Next
        If CheckBox2.Checked = True Then
            hu = hu + 2
        End If
        If CheckBox3.Checked = True Then
            hu = hu + 2
        End If
        hu = Math.Ceiling(hu / 10) * 10
        ' Form2's Label4_change checks the matching fu button.
        Me.Form2.Label4.Text = hu
        Me.Close()
    End Sub
End Class
