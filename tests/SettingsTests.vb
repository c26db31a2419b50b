''' <summary>
''' Checks the settings dialog (Button5, Form4), the help dialog and points typed straight into a
''' point box. Settings fills Form4's start points and counter points and presses Button1, so later
''' results and resets use both.
''' </summary>
Public Class SettingsTests
    Private Shared Function Settings(ByVal start As String, ByVal counter As String) As Action(Of Form)
        Return Answer(Of Form4)(Sub(f)
                                    f.TextBox1.Text = start
                                    f.TextBox2.Text = counter
                                    f.Button1.PerformClick()
                                End Sub)
    End Function

    <Fact>
    Sub SettingsChangeTheStartAndTheCounter()
        Play(Sub(main)
                 ' Button2 of Form4 changes nothing.
                 Click(main.Button5, Answer(Of Form4)(Sub(f) f.Button2.PerformClick()))
                 Assert.Equal({25000, 25000, 25000, 25000}, Points(main))
                 Click(main.Button5, Settings("30000", "1500"))
                 Assert.Equal({30000, 30000, 30000, 30000}, Points(main))
                 Click(main.Button3)
                 Click(main.Button2, Hand(3, 30, 18))
                 ' Dealer 30 fu 3 han ron off player 2: 5800, with no counter yet.
                 Assert.Equal({35800, 24200, 30000, 30000}, Points(main))
                 Assert.Equal("東場1局1本場", main.Label6.Text)
                 Click(main.Button2, Hand(1, 30, 18))
                 ' Dealer 30 fu 1 han is 1500, plus 1500 for the one counter, so 3000 moves.
                 Assert.Equal({38800, 21200, 30000, 30000}, Points(main))
                 Click(main.Button3, Message("リセットしますか?", DialogResult.Yes))
                 ' Reset returns to the set start of 30000, not 25000.
                 Assert.Equal({30000, 30000, 30000, 30000}, Points(main))
             End Sub)
    End Sub

    <Fact>
    Sub HelpOpensFromTheButtonAndTheMenu()
        Play(Sub(main)
                 ' Both openers show the same help dialog.
                 For Each opener As Object In {main.Button14, main.ヘルプToolStripMenuItem}
                     Click(opener, Answer(Of Form8)(Sub(f)
                                                        Assert.Contains("流局", f.TextBox1.Text)
                                                        f.Button1.PerformClick()
                                                    End Sub))
                 Next
             End Sub)
    End Sub

    <Fact>
    Sub TypedPointsAndChosenDealerAreUsed()
        Play(Sub(main)
                 Click(main.Button3)
                 main.TextBox4.Text = "30000"
                 Click(main.RadioButton3)
                 ' Player 3, now dealer, ron 30 fu 3 han off player 4 (下家): 5800.
                 Click(main.Button8, Hand(3, 30, 18))
                 ' 30000 + 5800 = 35800 and 25000 - 5800 = 19200, and player 3 stays dealer after
                 ' winning.
                 Assert.Equal({25000, 25000, 35800, 19200}, Points(main))
                 Assert.True(main.RadioButton3.Checked)
             End Sub)
    End Sub
End Class
