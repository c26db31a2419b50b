''' <summary>
''' Checks ron, tsumo and riichi results on the main window and the fu calculator. Button2, 6, 8 and
''' 10 open the ron dialog (Form2) for players 1 to 4, and Button1 and Button9 open the tsumo dialog
''' (Form5) for players 1 and 3. A win records a row under the label of the hand just played; a
''' dealer win keeps the dealer and raises the counter, while a non-dealer win passes the deal to
''' the next seat with the counter at 0.
''' </summary>
Public Class WinTests
    <Fact>
    Sub RonByTheDealer()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button2, Hand(3, 30, 18))
                 ' Dealer 30 fu 3 han is 5800, all from player 2, the 下家 chosen by 18.
                 Assert.Equal({30800, 19200, 25000, 25000}, Points(main))
                 Assert.Equal(1, main.DataGridView1.RowCount)
                 ' The row carries the label of the hand played, while Label6 moves on to the next
                 ' hand.
                 Assert.Equal("東場1局0本場", main.DataGridView1.Rows(0).Cells(0).Value)
                 Assert.Equal("東場1局1本場", main.Label6.Text)
             End Sub)
    End Sub

    <Fact>
    Sub RonRoundsGoOnIntoTheSouth()
        Play(Sub(main)
                 ' Each of players 2, 3, 4 and 1 wins off the player before (上家), so the dealer
                 ' passes four times; the next dealer win keeps the hand number of the south.
                 For Each ron As Button In {main.Button6, main.Button8, main.Button10, main.Button2}
                     Click(ron, Hand(1, 30, 20))
                 Next
                 ' After 東場4局 the fourth pass opens the south with player 1 dealing again.
                 Assert.Equal("南場1局0本場", main.Label6.Text)
                 Assert.True(main.RadioButton1.Checked)
                 Click(main.Button2, Hand(1, 30, 20))
                 Assert.Equal("南場1局1本場", main.Label6.Text)
                 ' 1000 each time, then 1500 as dealer.
                 Assert.Equal({25000 + 1000 - 1000 + 1500, 25000 + 1000 - 1000, 25000 + 1000 - 1000, 25000 + 1000 - 1000 - 1500}, Points(main))
             End Sub)
    End Sub

    <Fact>
    Sub RiichiDepositGoesToTheNextWinner()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.CheckBox2)
                 ' Declaring riichi takes 1000 at once; unchecking gives it back.
                 Assert.Equal(24000, Points(main)(1))
                 Click(main.CheckBox2)
                 Assert.Equal(25000, Points(main)(1))
                 Click(main.CheckBox2)
                 Click(main.Button2, Hand(3, 30, 19))
                 ' Dealer ron off 対面, player 3: 5800 plus player 2's 1000 deposit, and the riichi
                 ' box clears after the win.
                 Assert.Equal({30800 + 1000, 24000, 19200, 25000}, Points(main))
                 Assert.False(main.CheckBox2.Checked)
             End Sub)
    End Sub

    <Fact>
    Sub ResetEmptiesTheRiichiPot()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.CheckBox1)
                 Click(main.Button3, Message("リセットしますか?", DialogResult.Yes))
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
                 ' Yes clears the riichi box along with the points.
                 Assert.False(main.CheckBox1.Checked)
                 Click(main.CheckBox1)
                 Assert.Equal(24000, Points(main)(0))
                 ' The winner gets the new deposit alone.
                 Click(main.Button6, Hand(1, 30, 20))
                 ' Player 1 pays 1000 and player 2 gets 1000 plus the single 1000 deposit made
                 ' after the reset.
                 Assert.Equal({24000 - 1000, 25000 + 1000 + 1000, 25000, 25000}, Points(main))
             End Sub)
    End Sub

    <Fact>
    Sub TsumoByTheDealer()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button1, Hand(2, 30))
                 ' Dealer tsumo 30 fu 2 han: 1000 from each of the three others, 3000 in all.
                 Assert.Equal({28000, 24000, 24000, 24000}, Points(main))
                 Assert.Equal(1, main.DataGridView1.RowCount)
                 Assert.Equal("東場1局1本場", main.Label6.Text)
                 Assert.True(main.RadioButton1.Checked)
             End Sub)
    End Sub

    <Fact>
    Sub TsumoSplitsBetweenDealerAndNonDealers()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button9, Hand(3, 30))
                 ' Non-dealer tsumo 30 fu 3 han: 2000 from the dealer and 1000 from each other
                 ' player, and the deal passes to player 2.
                 Assert.Equal({25000 - 2000, 25000 - 1000, 25000 + 4000, 25000 - 1000}, Points(main))
                 Assert.True(main.RadioButton2.Checked)
                 ' 5 han needs no fu: a non-dealer mangan, 2000 each and 4000 from the dealer.
                 Click(main.Button1, Sub(f As Form)
                                         Pick(f, "RadioButton13")
                                         ' RadioButton13 is 5 han; Form5.hantei hides GroupBox1
                                         ' from 5 han and works the points out at once.
                                         Assert.False(CType(f, Form5).GroupBox1.Visible)
                                         Assert.Equal("8000", CType(f, Form5).TextBox1.Text)
                                         CType(f, Form5).OK_Button.PerformClick()
                                     End Sub)
                 ' Player 1 takes 8000: 4000 from dealer player 2 and 2000 each from players 3 and
                 ' 4.
                 Assert.Equal({23000 + 8000, 24000 - 4000, 29000 - 2000, 24000 - 2000}, Points(main))
             End Sub)
    End Sub

    <Fact>
    Sub CancelledDialogsMoveNothing()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button1, Answer(Of Form5)(Sub(f) f.Cancel_Button.PerformClick()))
                 Click(main.Button2, Answer(Of Form2)(Sub(f) f.Button2.PerformClick()))
                 ' Form5's Cancel_Button and Form2's Button2 both leave points, label and record
                 ' untouched.
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
                 Assert.Equal("東場1局0本場", main.Label6.Text)
                 Assert.Equal(0, main.DataGridView1.RowCount)
             End Sub)
    End Sub

    <Fact>
    Sub FuCalculatorChoosesTheFu()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button2, Answer(Of Form2)(
                     Sub(ron)
                         ' RadioButton11 is 3 han and RadioButton18 names player 2, the 下家, as
                         ' discarder.
                         Pick(ron, "RadioButton11")
                         Pick(ron, "RadioButton18")
                         ' Closed hand, a closed triplet of honours, edge wait: 20 + 10 + 8 + 2 = 40.
                         Click(ron.Button3, Answer(Of Form6)(Sub(f)
                                                                 f.CheckBox1.Checked = True
                                                                 f.NumericUpDown4.Value = 1
                                                                 f.CheckBox3.Checked = True
                                                                 f.Button1.PerformClick()
                                                             End Sub))
                         ' Label4 taking 40 checks the 40 fu button, RadioButton2.
                         Assert.True(ron.RadioButton2.Checked)
                         ron.Button1.PerformClick()
                     End Sub))
                 ' Dealer 40 fu 3 han: 7700.
                 Assert.Equal({32700, 17300, 25000, 25000}, Points(main))
             End Sub)
    End Sub

    <Fact>
    Sub FuCalculatorRules()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button6, Answer(Of Form2)(
                     Sub(ron)
                         ' RadioButton9 is 1 han; the lambda below runs the calculator once and
                         ' returns the fu it left in Label4.
                         Pick(ron, "RadioButton9")
                         Dim fu = Function(setup As Action(Of Form6)) As String
                                      Click(ron.Button3, Answer(Of Form6)(Sub(f)
                                                                              setup(f)
                                                                              f.Button1.PerformClick()
                                                                          End Sub))
                                      Return ron.Label4.Text
                                  End Function
                         ' Open hand, an open triplet of simples: 22, rounded up to 30.
                         Assert.Equal("30", fu(Sub(f) f.NumericUpDown1.Value = 1))
                         Assert.True(ron.RadioButton1.Checked)
                         ' Closed hand, a closed quad of terminals: 62 -> 70.
                         Assert.Equal("70", fu(Sub(f)
                                                   f.CheckBox1.Checked = True
                                                   f.NumericUpDown8.Value = 1
                                               End Sub))
                         ' 70 fu is RadioButton6, not RadioButton7.
                         Assert.True(ron.RadioButton6.Checked)
                         ' An open quad of honours and a dragon pair: 20 + 16 + 2 = 38 -> 40.
                         Assert.Equal("40", fu(Sub(f)
                                                   f.NumericUpDown6.Value = 1
                                                   f.CheckBox2.Checked = True
                                               End Sub))
                         ' Cancel leaves the fu as it was.
                         Click(ron.Button3, Answer(Of Form6)(Sub(f) f.Button2.PerformClick()))
                         ' The fu button checked stays RadioButton2, 40 fu, from the last run.
                         Assert.Equal("40", ron.Label4.Text)
                         Assert.True(ron.RadioButton2.Checked)
                         ' Button2 leaves the ron dialog with no result, as
                         ' CancelledDialogsMoveNothing checks.
                         ron.Button2.PerformClick()
                     End Sub))
             End Sub)
    End Sub
End Class
