''' <summary>
''' Checks the main window at start, a real launch of the program, and the reset button, Button3,
''' which starts a game and, once a result is recorded, asks リセットしますか? first. Yes restores the start
''' points, an empty record and 東場1局0本場, while No keeps the counter and the dealer.
''' </summary>
Public Class StartTests
    <Fact>
    Sub ProgramOpensItsMainWindow()
        Play(Sub(main)
                 Assert.Equal("麻雀自動計算記録ソフト「Mahjong Marker 2.0」", main.Text)
                 ' The name boxes in seat order are TextBox1, 6, 7 and 8.
                 Assert.Equal({"player1", "player2", "player3", "player4"}, {main.TextBox1.Text, main.TextBox6.Text, main.TextBox7.Text, main.TextBox8.Text})
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
                 Assert.Equal(0, main.DataGridView1.RowCount)
             End Sub)
        ' The start itself: the compiler's Main runs My.Application, which must name a main form.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {.UseShellExecute = False})
        ' The launch runs the built assembly under mono; still running after five seconds counts
        ' as a start, and Kill then ends it.
        Assert.False(program.WaitForExit(5000), "the program ended at its start")
        program.Kill()
    End Sub

    <Fact>
    Sub StartThenResetOnYes()
        Play(Sub(main)
                 main.TextBox1.Text = "東家"
                 Click(main.Button3)
                 Assert.Equal("東場1局0本場", main.Label6.Text)
                 Assert.True(main.RadioButton1.Checked)
                 ' Columns 1 to 4 of the record take the player names when the game starts, so the
                 ' name typed before Button3 shows.
                 Assert.Equal({"東家", "player2", "player3", "player4"}, {1, 2, 3, 4}.Select(Function(i) main.DataGridView1.Columns(i).HeaderCell.Value))
                 Click(main.Button2, Hand(3, 30, 18))
                 Click(main.Button3, Message("リセットしますか?", DialogResult.Yes))
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
                 Assert.Equal(0, main.DataGridView1.RowCount)
                 Assert.Equal("東場1局0本場", main.Label6.Text)
                 ' A reset leaves nothing to undo.
                 Click(main.Button12, Message("それ以上は戻れません", DialogResult.OK))
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
             End Sub)
    End Sub

    <Fact>
    Sub ResetAnsweredNoKeepsCounterAndDealer()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button2, Hand(3, 30, 18))
                 Click(main.Button3, Message("リセットしますか?", DialogResult.No))
                 Assert.Equal("東場1局1本場", main.Label6.Text)
                 ' Player 2 ron 1000 off player 1 with the counter bonus of 東場1局1本場.
                 Click(main.Button6, Hand(1, 30, 20))
                 ' 1000 plus 300 for the one counter is 1300, taken from the totals left by the
                 ' dealer's 5800 win.
                 Assert.Equal({30800 - 1300, 19200 + 1300, 25000, 25000}, Points(main))
                 ' Player 2 is dealer now: another No leaves the dealer with player 2.
                 Click(main.Button3, Message("リセットしますか?", DialogResult.No))
                 Assert.True(main.RadioButton2.Checked)
             End Sub)
    End Sub
End Class
