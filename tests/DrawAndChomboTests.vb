''' <summary>
''' Checks draws, where the tenpai dialog decides the noten payments and whether the dealer stays,
''' and chombo, where the offender pays everyone. Tenpai and Offender build answers that tick seats
''' by number, so seat 1 to 4 maps straight to CheckBox1 to 4 and RadioButton1 to 4. Each test
''' starts a game with Button3 and then reads the four point boxes after each step.
''' </summary>
Public Class DrawAndChomboTests
    ''' <summary>
    ''' With no players given, OK is pressed with nothing checked, which is an all-noten draw.
    ''' </summary>
    Private Shared Function Tenpai(ParamArray players() As Integer) As Action(Of Form)
        Return Answer(Of Form3)(Sub(f)
                                    For Each p As Integer In players
                                        CType(f.Controls("CheckBox" & p), CheckBox).Checked = True
                                    Next
                                    f.Button1.PerformClick()
                                End Sub)
    End Function

    <Fact>
    Sub DrawWithTheDealerTenpai()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button4, Tenpai(1, 3))
                 ' Two tenpai: the two noten players pay 1500 each to the two tenpai ones, and the
                 ' dealer, player 1, is tenpai, so it keeps the seat and the counter rises.
                 Assert.Equal({26500, 23500, 26500, 23500}, Points(main))
                 Assert.Equal(1, main.DataGridView1.RowCount)
                 Assert.Equal("東場1局1本場", main.Label6.Text)
                 Assert.True(main.RadioButton1.Checked)
             End Sub)
    End Sub

    <Fact>
    Sub DrawPaymentsByTheNumberTenpai()
        Play(Sub(main)
                 main.TextBox6.Text = "南家"
                 Click(main.Button3)
                 ' The dialog names the players as Form1 does.
                 Click(main.Button4, Answer(Of Form3)(Sub(f)
                                                          Assert.Equal("南家", f.CheckBox2.Text)
                                                          f.CheckBox2.Checked = True
                                                          f.Button1.PerformClick()
                                                      End Sub))
                 ' One tenpai takes 1000 from each of the three others; the dealer was noten, so
                 ' player 2 deals next while the counter still rises.
                 Assert.Equal({24000, 28000, 24000, 24000}, Points(main))
                 Assert.True(main.RadioButton2.Checked)
                 Assert.Equal("東場2局1本場", main.Label6.Text)
                 Click(main.Button4, Tenpai(1, 2, 4))
                 ' Three tenpai: player 3 alone pays 3000, 1000 to each of the others.
                 Assert.Equal({25000, 29000, 21000, 25000}, Points(main))
                 Assert.True(main.RadioButton2.Checked)
                 Assert.Equal("東場2局2本場", main.Label6.Text)
                 Click(main.Button4, Tenpai())
                 ' No one tenpai: no payment, and the noten dealer passes the deal to player 3.
                 Assert.Equal({25000, 29000, 21000, 25000}, Points(main))
                 Assert.True(main.RadioButton3.Checked)
                 Assert.Equal("東場3局3本場", main.Label6.Text)
                 ' Button2 of the tenpai dialog adds no row, leaving the three draws.
                 Click(main.Button4, Answer(Of Form3)(Sub(f) f.Button2.PerformClick()))
                 Assert.Equal(3, main.DataGridView1.RowCount)
             End Sub)
    End Sub

    Private Shared Function Offender(ByVal player As Integer) As Action(Of Form)
        Return Answer(Of Form7)(Sub(f)
                                    CType(f.Controls("RadioButton" & player), RadioButton).Checked = True
                                    f.Button1.PerformClick()
                                End Sub)
    End Function

    <Fact>
    Sub ChomboByANonDealer()
        Play(Sub(main)
                 main.TextBox7.Text = "西家"
                 Click(main.Button3)
                 Click(main.Button13, Answer(Of Form7)(Sub(f)
                                                           Assert.Equal("西家", f.RadioButton3.Text)
                                                           f.RadioButton3.Checked = True
                                                           f.Button1.PerformClick()
                                                       End Sub))
                 ' Chombo by non-dealer player 3 costs 8000: 4000 to the dealer and 2000 to each
                 ' other player, while the hand and counter stay and the row carries the same
                 ' label.
                 Assert.Equal({29000, 27000, 17000, 27000}, Points(main))
                 Assert.Equal("東場1局0本場", main.DataGridView1.Rows(0).Cells(0).Value)
                 Assert.Equal("東場1局0本場", main.Label6.Text)
             End Sub)
    End Sub

    <Fact>
    Sub ChomboByTheDealerAndItsUndo()
        Play(Sub(main)
                 Click(main.Button3)
                 Click(main.Button13, Offender(3))
                 Click(main.Button13, Offender(1))
                 ' Dealer chombo: player 1 pays 12000, 4000 to each, and stays dealer.
                 Assert.Equal({17000, 31000, 21000, 31000}, Points(main))
                 Assert.True(main.RadioButton1.Checked)
                 Click(main.Button12)
                 ' Undo takes back only the second chombo.
                 Assert.Equal({29000, 27000, 17000, 27000}, Points(main))
                 Assert.Equal(1, main.DataGridView1.RowCount)
                 Assert.Equal("東場1局0本場", main.Label6.Text)
                 ' Form7's Button2 moves no points.
                 Click(main.Button13, Answer(Of Form7)(Sub(f) f.Button2.PerformClick()))
                 Assert.Equal({29000, 27000, 17000, 27000}, Points(main))
             End Sub)
    End Sub
End Class
