''' <summary>
''' Dialog that turns a chosen fu and han into a hand's points and passes the result back to the
''' Form1 that opened it. On load it copies Form1's Label3 into oy. Every radio button's
''' CheckedChanged runs hantei, which reads all checked buttons into hu and han and calls tensu.
''' Once both are nonzero, tensu fills TextBox1 through the shared keisan. Button1 writes TextBox1
''' into Form1.LabelText and closes the dialog, Button3 opens Form6 modally with this form passed to
''' it, and a change to Label4's text selects the matching fu button.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Filled on load from Form1's Label3 and passed to keisan as its oy argument.
    ''' </summary>
    Dim oy As Integer
    ''' <summary>
    ''' hu and han start at 0, and tensu writes nothing while either is 0, so TextBox1 keeps its
    ''' text until both a fu and a han are picked.
    ''' </summary>
    Dim hu As Integer = 0
    Dim han As Integer = 0
    Private Form1 As Form1
    Private Property Form6 As Form6
    Public Property LabelText As String

    ''' <summary>
    ''' Form2_Load reads this form's Label3 without a Nothing check, so a live Form1 must be passed
    ''' here.
    ''' </summary>
    Public Sub New(ByVal fr As Form1)
        Me.Form1 = fr
        InitializeComponent()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        hantei()

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        hantei()

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        hantei()

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        hantei()

    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        hantei()
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        hantei()
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        hantei()
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        hantei()
    End Sub

    ''' <summary>
    ''' The 1 to 4 han buttons hide GroupBox1 and Button3 first. hantei shows them again when one of
    ''' these four is checked, so both stay visible only for 1 to 4 han.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        GroupBox1.Visible = False
        Button3.Visible = False
        hantei()
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        GroupBox1.Visible = False
        Button3.Visible = False
        hantei()
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        GroupBox1.Visible = False
        Button3.Visible = False
        hantei()
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        GroupBox1.Visible = False
        Button3.Visible = False
        hantei()
    End Sub

    ''' <summary>
    ''' The 5 han and higher buttons hide only GroupBox1, and hantei never shows it for them.
    ''' Button3 keeps whatever visibility earlier handlers left it with.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        GroupBox1.Visible = False
        hantei()
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        GroupBox1.Visible = False
        hantei()
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        GroupBox1.Visible = False
        hantei()
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        GroupBox1.Visible = False
        hantei()
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        GroupBox1.Visible = False
        hantei()
    End Sub
    ''' <summary>
    ''' Writes TextBox1 only when both han and hu are nonzero. Until then the previous total stays
    ''' in place.
    ''' </summary>
    Private Sub tensu()
        If han <> 0 Then
            If hu <> 0 Then
                TextBox1.Text = keisan(oy, hu, han)
            End If


        End If
    End Sub

    ''' <summary>
    ''' The points of a hand for oy, hu and han. The tsumo dialog (Form5) uses the same rules.
    ''' </summary>
    Friend Shared Function keisan(ByVal oy As Integer, ByVal hu As Integer, ByVal han As Integer) As Integer
        Dim ten1 As Double
        Dim ten As Integer
        ' Going by the multipliers and caps, oy 1 is non-dealer and 2 is dealer. Any other
        ' value gives 0.
        If oy = 1 Then
            ' Below 6 han the base is fu × 4 × 2^(2+han). For example, 30 fu and 3 han give
            ' 30×4×32 = 3840, which is rounded up to 3900.
            If han <= 5 Then
                ten = hu * 4 * (2 ^ (2 + han))
                ' Int()+1 always adds 100, even to an exact hundred. The 25, 50 and 100 fu cases
                ' are skipped because their products are already multiples of 100. For example, 25
                ' fu at 2 han gives 1600, which stays 1600.
                If hu <> 50 Then
                    If hu <> 100 Then
                        If hu <> 25 Then
                            ten1 = ten * 0.01
                            ten1 = Int(ten1) + 1
                            ten = ten1 * 100
                        End If
                    End If
                End If
                ' Caps the non-dealer total. For example, 30 fu at 5 han gives 15360, which
                ' becomes 8000.
                If ten >= 8000 Then
                    ten = 8000
                End If
            End If
            ' From 6 han the fu is ignored, so the total is han × 2000. The buttons give 6, 8, 12
            ' and 16 han, which yield 12000, 16000, 24000 and 32000.
            If han >= 6 Then
                ten = han * 2000
            End If
        End If
        If oy = 2 Then
            If han <= 5 Then
                ' The same steps use a multiplier of 6. For example, 30 fu at 3 han gives 5760,
                ' which rounds up to 5800; anything above 12000 is capped.
                ten = hu * 6 * (2 ^ (2 + han))
                If hu <> 50 Then
                    If hu <> 100 Then
                        If hu <> 25 Then
                            ten1 = ten * 0.01
                            ten1 = Int(ten1) + 1
                            ten = ten1 * 100
                        End If
                    End If
                End If
                If ten >= 12000 Then
                    ten = 12000
                End If
            End If
            ' The dealer totals for 6, 8, 12 and 16 han are 18000, 24000, 36000 and 48000.
            If han >= 6 Then
                ten = han * 3000
            End If
        End If
        Return ten
    End Function

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ' Hovering only shows warnings: no payer among buttons 18 to 20, no total yet, or 25 fu
        ' combined with 1 han. Button1_Click still runs afterwards regardless.
        If RadioButton18.Checked = False Then
            If RadioButton19.Checked = False Then
                If RadioButton20.Checked = False Then
                    MsgBox("振り込んだ人を選択して下さい")
                End If
            End If
        End If
        If TextBox1.Text = "" Then
            MsgBox("翻と符を選択して下さい")
        End If
        If RadioButton9.Checked = True Then
            If RadioButton22.Checked = True Then
                MsgBox("不正な処理です　エラー:25符1翻")
            End If
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' When Form1 is Nothing, nothing is written and the dialog stays open.
        If Me.Form1 IsNot Nothing Then

            Me.Form1.LabelText = TextBox1.Text
            Me.Close()

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Integer.Parse throws a FormatException unless Form1's Label3 holds integer text.
        Label3.Text = Me.Form1.Label3.Text
        oy = Integer.Parse(Label3.Text)
    End Sub

    Private Sub hantei()

        ' Every button is tested rather than just the sender, so hu and han always match the
        ' current checks. tensu can run several times in one call, and the last run sets the
        ' total.
        If RadioButton1.Checked = True Then
            hu = 30
            tensu()
        End If
        If RadioButton2.Checked = True Then
            hu = 40
            tensu()
        End If
        If RadioButton3.Checked = True Then
            hu = 50
            tensu()
        End If
        If RadioButton4.Checked = True Then
            hu = 60
            tensu()
        End If
        If RadioButton6.Checked = True Then
            hu = 70
            tensu()
        End If
        If RadioButton5.Checked = True Then
            hu = 80
            tensu()
        End If
        If RadioButton7.Checked = True Then
            hu = 90
            tensu()
        End If
        If RadioButton8.Checked = True Then
            hu = 100
            tensu()
        End If


        ' The han buttons are tested after the fu buttons, so a fu chosen before any han produces
        ' no total until a han is picked.
        If RadioButton9.Checked = True Then
            han = 1
            GroupBox1.Visible = True
            Button3.Visible = True
            tensu()
        End If
        If RadioButton10.Checked = True Then
            han = 2
            GroupBox1.Visible = True
            Button3.Visible = True
            tensu()
        End If
        If RadioButton11.Checked = True Then
            han = 3
            GroupBox1.Visible = True
            Button3.Visible = True
            tensu()
        End If
        If RadioButton12.Checked = True Then
            han = 4
            GroupBox1.Visible = True
            Button3.Visible = True
            tensu()
        End If
        If RadioButton13.Checked = True Then
            han = 5
            tensu()
        End If
        If RadioButton14.Checked = True Then
            han = 6
            tensu()
        End If
        If RadioButton15.Checked = True Then
            han = 8
            tensu()
        End If
        If RadioButton16.Checked = True Then
            han = 12
            tensu()
        End If
        If RadioButton17.Checked = True Then
            han = 16
            tensu()
        End If


        ' This button is tested last, so when it is checked, 25 fu overrides any fu set above
        ' before the final tensu.
        If RadioButton22.Checked = True Then
            hu = 25
            tensu()
        End If
    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub



    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens modally. The form is disposed after it closes, but the Form6 property still refers
        ' to it.
        Me.Form6 = New Form6(Me)
        Me.Form6.StartPosition = FormStartPosition.CenterScreen
        Me.Form6.ShowDialog()
        Me.Form6.Dispose()

    End Sub

    Private Sub Label4_change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.TextChanged
        ' The default "Label4" text is ignored. Any other text is compared numerically to each fu
        ' value.
        If Label4.Text = "Label4" Then
        Else
            ' Checking a button raises its CheckedChanged, which runs hantei and recomputes the
            ' total. A value outside 30 to 100 in steps of ten changes nothing.
            If Label4.Text = 30 Then
                RadioButton1.Checked = True
            ElseIf Label4.Text = 40 Then
                RadioButton2.Checked = True
            ElseIf Label4.Text = 50 Then
                RadioButton3.Checked = True
            ElseIf Label4.Text = 60 Then
                RadioButton4.Checked = True
            ElseIf Label4.Text = 70 Then
                RadioButton6.Checked = True
            ElseIf Label4.Text = 80 Then
                RadioButton5.Checked = True
            ElseIf Label4.Text = 90 Then
                RadioButton7.Checked = True
            ElseIf Label4.Text = 100 Then
                RadioButton8.Checked = True
            End If
        End If
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub RadioButton22_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton22.CheckedChanged
        hantei()
    End Sub

End Class
