Public Class UndoTests
    <Fact>
    Sub UndoPutsBackTheLastResultOnce()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button2, Hand(3, 30, 18))
                 Click(main.Button12)
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
                 Assert.Equal("東場1局0本場", main.Label6.Text)
                 Assert.Equal(0, main.DataGridView1.RowCount)
                 Click(main.直前の動作を戻すToolStripMenuItem, Message("それ以上は戻れません", DialogResult.OK))
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
                 Assert.Equal("東場1局0本場", main.Label6.Text)
                 ' The next result and its undo start from the restored totals, not the undone ones.
                 Click(main.Button6, Hand(1, 30, 20))
                 Assert.Equal({24000, 26000, 25000, 25000}, Points(main))
                 Click(main.Button12)
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
             End Sub)
    End Sub

    <Fact>
    Sub UndoMovesTheDealerBackOnlyWhenItHadMoved()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button6, Hand(1, 30, 20))
                 Assert.Equal("東場2局0本場", main.Label6.Text)
                 Assert.True(main.RadioButton2.Checked)
                 ' A dealer win keeps the dealer, so its undo does too.
                 Click(main.Button6, Hand(1, 30, 20))
                 Assert.Equal("東場2局1本場", main.Label6.Text)
                 Click(main.Button12)
                 Assert.Equal("東場2局0本場", main.Label6.Text)
                 Assert.True(main.RadioButton2.Checked)
                 ' So does a draw with the dealer tenpai, after a ron that passed the dealer on.
                 Click(main.Button8, Hand(1, 30, 20))
                 Assert.True(main.RadioButton3.Checked)
                 Click(main.Button4, Answer(Of Form3)(Sub(f)
                                                          f.CheckBox3.Checked = True
                                                          f.Button1.PerformClick()
                                                      End Sub))
                 Click(main.Button12)
                 Assert.True(main.RadioButton3.Checked)
                 Assert.Equal("東場3局0本場", main.Label6.Text)
                 ' A draw with the dealer noten passes the dealer on, and undo brings it back.
                 Click(main.Button4, Answer(Of Form3)(Sub(f) f.Button1.PerformClick()))
                 Assert.True(main.RadioButton4.Checked)
                 Click(main.Button12)
                 Assert.True(main.RadioButton3.Checked)
             End Sub)
    End Sub
End Class
