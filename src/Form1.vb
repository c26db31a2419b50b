''' <summary>
''' Keeps four players' running point totals for a mahjong session and records each result as a row
''' in DataGridView1. The seat totals live in T1–T4 and are mirrored in TextBox2–TextBox5, whose
''' TextChanged handlers parse the text back, so writing a box also sets its total. Each scoring
''' button seeds Label3 and opens a modal dialog, parses Label3 after OK, then adjusts T1–T4. It
''' then calls owari or ryukyoku to write the row and shift the snapshots, and renchan, brenchan,
''' tenpai or noten to move the Label6 hand text and the checked RadioButton seat. The mt and mmt
''' snapshots and the saved mky and mh let Button12 undo one recorded step.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Last win amounts read from Label3, one per seat. B1 is shared by Button1 and Button2, B2 by
    ''' Button6 and Button7, B3 by Button8 and Button9, and B4 by Button10 and Button11. licet sets
    ''' all four to 0.
    ''' </summary>
    Public B1 As Integer
    Public B2 As Integer
    Public B3 As Integer
    Public B4 As Integer
    ''' <summary>
    ''' Bk is what each ordinary payer gives on a self-draw win, taken from a fixed table or
    ''' computed by division. Button13 reuses it for its fixed penalty shares.
    ''' </summary>
    Public Bk As Integer
    ''' <summary>
    ''' Bo is the larger share that the checked-seat player pays when a different seat wins by
    ''' self-draw. Button13 reuses it for the 4000 share.
    ''' </summary>
    Public Bo As Integer
    ''' <summary>
    ''' R1 is the deposit pot. Each checked CheckBox1–4 adds 1000 and every win pays the whole pot
    ''' to the winner. owari and Button13 set it to 0, while ryukyoku leaves it alone so it carries
    ''' into the next hand.
    ''' </summary>
    Public R1 As Integer
    ''' <summary>
    ''' R3 is 1 when the self-draw winner held the checked seat and 2 when not. After owari it picks
    ''' renchan or brenchan.
    ''' </summary>
    Public R3 As Integer
    ''' <summary>
    ''' Ry is Label3 parsed after Form3 closes with OK. Only the values 1, 2 and 3 move points in
    ''' Button4; any other value goes straight to tenpai or noten.
    ''' </summary>
    Public Ry As Integer
    ''' <summary>
    ''' oy is 2 when the clicked seat's number matches oya and 1 otherwise. It is written to Label3
    ''' before Form5 or Form2 opens.
    ''' </summary>
    Public oy As Integer
    ''' <summary>
    ''' c is 1 after Button13 records a row, and tells Button12 to leave ky, h and the seat alone.
    ''' owari, ryukyoku and licet reset it to 0.
    ''' </summary>
    Public c As Integer
    ''' <summary>
    ''' R21–R24 hold 1000 while that seat's deposit is in R1 and 0 otherwise. A repeated check or
    ''' uncheck therefore cannot charge or refund twice.
    ''' </summary>
    Private R21 As Integer = 0
    Private R22 As Integer = 0
    Private R23 As Integer = 0
    Private R24 As Integer = 0
    ''' <summary>
    ''' m is 0 once a row can be undone and 1 when nothing may be undone. It starts at 1, so
    ''' Button12 refuses before the first record.
    ''' </summary>
    Private m As Integer = 1
    ''' <summary>
    ''' ren is 1 after the seat rotated (noten, brenchan) and 0 otherwise. Button12 steps the seat
    ''' back only when it is 1.
    ''' </summary>
    Private ren As Integer = 0
    ''' <summary>
    ''' k counts clicks on Button3: the first click starts the session and later clicks offer a
    ''' reset.
    ''' </summary>
    Private k As Integer
    ''' <summary>
    ''' ky counts hands from 1. Values 1–4 display under 東 and 5–8 under 南 as ky − 4, and 9 or more
    ''' displays gameover.
    ''' </summary>
    Private ky As Integer
    ''' <summary>
    ''' h is the 本場 counter shown in Label6. Every win charges tu × h, draws and repeats raise it,
    ''' and brenchan returns it to 0.
    ''' </summary>
    Private h As Integer
    ''' <summary>
    ''' oya holds the number of the seat RadioButton whose CheckedChanged fired last. That event
    ''' fires on unchecking as well as checking.
    ''' </summary>
    Private oya As Integer
    ''' <summary>
    ''' m1 receives the Yes/No answer of the reset prompt in Button3.
    ''' </summary>
    Private m1 As Integer
    Private mk As Integer
    ''' <summary>
    ''' mky and mh keep ky and h from before the latest hand advance, so Button12 can put them back.
    ''' </summary>
    Private mky As Integer
    Private mh As Integer
    ''' <summary>
    ''' dten is the starting total that licet gives every seat. Button5 replaces it with Form4's
    ''' value.
    ''' </summary>
    Private dten As Integer = 25000
    ''' <summary>
    ''' T1–T4 are the seat totals in seat order 1–4. Each is kept equal to its box among
    ''' TextBox2–TextBox5 in both directions.
    ''' </summary>
    Private T1 As Integer = 25000
    Private T2 As Integer = 25000
    Private T3 As Integer = 25000
    Private T4 As Integer = 25000
    ''' <summary>
    ''' tu is the amount per 本場, multiplied by h on every win. Button5 replaces it.
    ''' </summary>
    Private tu As Integer = 300
    ''' <summary>
    ''' ka is the wind text placed before 場 in Label6. It is set to 東 for ky 1–4 and to 南 from ky 5.
    ''' </summary>
    Private ka As String
    Private ans As String
    Private ooya As String
    Private d As String
    ''' <summary>
    ''' mmt1–mmt4 hold the totals from before the latest record. Button12 writes them back to the
    ''' boxes.
    ''' </summary>
    Private mmt1 As Integer = 25000
    Private mmt2 As Integer = 25000
    Private mmt3 As Integer = 25000
    Private mmt4 As Integer = 25000
    ''' <summary>
    ''' mt1–mt4 hold the totals as last recorded. Each record first moves them into mmt and then
    ''' stores the new totals here.
    ''' </summary>
    Private mt1 As Integer = 25000
    Private mt2 As Integer = 25000
    Private mt3 As Integer = 25000
    Private mt4 As Integer = 25000


    Private Property RadioButton5 As Integer
    Private Property Form3 As Form3
    Private Property Form2 As Form2
    Private Property Form5 As Form5
    Private Property Form4 As Form4
    Private Property Form6 As Form6
    Private Property Form7 As Form7
    Private Property Form8 As Form8

    Private Property sCtrlName As String

    ''' <summary>
    ''' The four seat handlers only set oya. Rotation elsewhere checks another RadioButton, which
    ''' raises these handlers again.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        oya = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        oya = 2
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        oya = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        oya = 4
    End Sub


    ''' <summary>
    ''' Posts or withdraws seat 1's 1000 deposit. Click fires after the box has toggled, so Checked
    ''' is already the new state. Example: with T1 = 25000, checking sets R21 to 1000, T1 to 24000
    ''' and raises R1 by 1000; unchecking reverses all three. The R21 test blocks a double charge.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            If R21 <> 1000 Then
                R21 = 1000
                T1 = T1 - R21
                R1 = R1 + R21
            End If
        End If
        If CheckBox1.Checked = False Then
            If R21 = 1000 Then
                T1 = T1 + R21
                R1 = R1 - R21
                R21 = 0
            End If
        End If
        ' Writing TextBox2 raises its TextChanged handler, which parses the text back into T1
        ' unchanged.
        TextBox2.Text = T1
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Sorting is turned off so rows stay in record order. Button12 relies on the last row being
    ''' the latest record.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim column As DataGridViewColumn
        For Each column In Me.DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next column


    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Starts the session on the first click and offers a full reset on later clicks. The scoring
    ''' buttons click it themselves while Label6 still shows the title text, so play can begin
    ''' without pressing it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Grid columns 1–4 take the player names from TextBox1 and TextBox6–TextBox8, in the same
        ' seat order as T1–T4 in each recorded row.
        DataGridView1.Columns(1).HeaderCell.Value = TextBox1.Text
        DataGridView1.Columns(2).HeaderCell.Value = TextBox6.Text
        DataGridView1.Columns(3).HeaderCell.Value = TextBox7.Text
        DataGridView1.Columns(4).HeaderCell.Value = TextBox8.Text

        k = k + 1
        ' On the first click seat 1 becomes the checked seat and the label reads 東場1局0本場.
        If k = 1 Then
            RadioButton1.Checked = True
            ky = 1
            h = 0
            ka = "東"

            Label6.Text = ka & "場" & ky & "局" & h & "本場"
        End If
        ' A No answer leaves totals, history and counters as they are while k keeps counting.
        If k >= 2 Then
            m1 = MsgBox("リセットしますか?", vbYesNo, "確認メッセージ")
            If m1 = vbYes Then

                licet()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Settles a drawn hand through Form3. Ry, read back from Label3, selects how many seats
    ''' Form3's boxes mark, and points move among the seats. Then tenpai or noten records the row
    ''' and advances the hand, depending on whether the checked seat's own box in Form3 is checked.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        Form3 = New Form3(Me)
        Form3.ShowDialog()
        Form3.Dispose()
        If (Form3.DialogResult = DialogResult.OK) Then

            Ry = Integer.Parse(Label3.Text)
            ' With one box marked, the first checked seat in order 1–4 gains 3000 and the other
            ' three pay 1000 each. For example, box 3 alone gives T3 +3000 and T1, T2, T4 −1000.
            If Ry = 1 Then
                If Form3.CheckBox1.Checked = True Then
                    T1 = T1 + 3000
                    T2 = T2 - 1000
                    T3 = T3 - 1000
                    T4 = T4 - 1000
                Else
                    If Form3.CheckBox2.Checked = True Then
                        T2 = T2 + 3000
                        T1 = T1 - 1000
                        T3 = T3 - 1000
                        T4 = T4 - 1000

                    Else
                        If Form3.CheckBox3.Checked = True Then
                            T3 = T3 + 3000
                            T1 = T1 - 1000
                            T2 = T2 - 1000
                            T4 = T4 - 1000
                        Else
                            If Form3.CheckBox4.Checked = True Then
                                T4 = T4 + 3000
                                T1 = T1 - 1000
                                T3 = T3 - 1000
                                T2 = T2 - 1000
                            End If
                        End If
                    End If

                End If
            End If
            ' With two boxes marked, each checked seat gains 1500 and each unchecked seat pays
            ' 1500. The pair tests are separate blocks, but with exactly two boxes checked only
            ' one block matches. Example: boxes 2 and 4 make T2 and T4 +1500 and T1 and T3 −1500.
            If Ry = 2 Then
                If Form3.CheckBox1.Checked = True Then
                    If Form3.CheckBox2.Checked = True Then
                        T1 = T1 + 1500
                        T2 = T2 + 1500
                        T3 = T3 - 1500
                        T4 = T4 - 1500
                    Else
                        If Form3.CheckBox3.Checked = True Then
                            T1 = T1 + 1500
                            T2 = T2 - 1500
                            T3 = T3 + 1500
                            T4 = T4 - 1500

                        Else
                            If Form3.CheckBox4.Checked = True Then
                                T1 = T1 + 1500
                                T2 = T2 - 1500
                                T3 = T3 - 1500
                                T4 = T4 + 1500
                            End If
                        End If
                    End If

                End If
                If Form3.CheckBox2.Checked = True Then
                    If Form3.CheckBox3.Checked = True Then
                        T1 = T1 - 1500
                        T2 = T2 + 1500
                        T3 = T3 + 1500
                        T4 = T4 - 1500

                    Else
                        If Form3.CheckBox4.Checked = True Then
                            T1 = T1 - 1500
                            T2 = T2 + 1500
                            T3 = T3 - 1500
                            T4 = T4 + 1500
                        End If
                    End If
                End If
                If Form3.CheckBox3.Checked = True Then
                    If Form3.CheckBox4.Checked = True Then
                        T1 = T1 - 1500
                        T2 = T2 - 1500
                        T3 = T3 + 1500
                        T4 = T4 + 1500
                    End If
                End If

            End If
            ' With three boxes marked, the first unchecked seat in order 1–4 pays 3000 and the
            ' other three gain 1000 each. Example: box 2 unchecked gives T2 −3000 and the rest
            ' +1000.
            If Ry = 3 Then
                If Form3.CheckBox1.Checked = False Then
                    T1 = T1 - 3000
                    T2 = T2 + 1000
                    T3 = T3 + 1000
                    T4 = T4 + 1000
                Else
                    If Form3.CheckBox2.Checked = False Then
                        T2 = T2 - 3000
                        T1 = T1 + 1000
                        T3 = T3 + 1000
                        T4 = T4 + 1000

                    Else
                        If Form3.CheckBox3.Checked = False Then
                            T3 = T3 - 3000
                            T1 = T1 + 1000
                            T2 = T2 + 1000
                            T4 = T4 + 1000
                        Else
                            If Form3.CheckBox4.Checked = False Then
                                T4 = T4 - 3000
                                T1 = T1 + 1000
                                T3 = T3 + 1000
                                T2 = T2 + 1000
                            End If
                        End If
                    End If

                End If
            End If

            ' The checked seat's own box in Form3 decides the next step. If it is checked, tenpai
            ' keeps the seat and raises h; if not, noten also moves ky and the seat on. Both
            ' record the row under the current label first.
            If RadioButton1.Checked = True Then
                If Form3.CheckBox1.Checked = True Then
                    tenpai()
                Else
                    If Form3.CheckBox1.Checked = False Then
                        noten()
                    End If
                End If
            Else
                If RadioButton2.Checked = True Then
                    If Form3.CheckBox2.Checked = True Then
                        tenpai()
                    Else
                        If Form3.CheckBox2.Checked = False Then
                            noten()
                        End If
                    End If
                Else
                    If RadioButton3.Checked = True Then
                        If Form3.CheckBox3.Checked = True Then
                            tenpai()
                        Else
                            If Form3.CheckBox3.Checked = False Then
                                noten()
                            End If
                        End If
                    Else
                        If RadioButton4.Checked = True Then
                            If Form3.CheckBox4.Checked = True Then
                                tenpai()
                            Else
                                If Form3.CheckBox4.Checked = False Then
                                    noten()
                                End If
                            End If
                        End If
                    End If
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Scores a self-draw win for seat 1 through Form5. Button7, Button9 and Button11 do the same
    ''' for seats 2, 3 and 4 with the roles of T1–T4 rotated.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        ' oy is written to Label3 so Form5 opens seeded with whether seat 1 is the oya seat: 2 if
        ' so, 1 if not.
        If oya = 1 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form5 = New Form5(Me)
        Form5.StartPosition = FormStartPosition.CenterScreen
        Form5.ShowDialog()
        Form5.Dispose()

        ' After OK, Label3 is parsed as the win amount. It must hold an integer by then, otherwise
        ' Integer.Parse throws.
        If Form5.DialogResult = DialogResult.OK Then

            B1 = Integer.Parse(Label3.Text)
            ' When seat 1 is the checked seat, each other seat pays Bk. Listed amounts take Bk
            ' from the table and any other amount uses B1 / 3 rounded by CInt. Example: B1 = 7700
            ' gives Bk = 2600, so T1 gains 7800 plus R1 and each other seat loses 2600. An
            ' unlisted B1 = 8000 gives Bk = 2667.
            If RadioButton1.Checked = True Then
                If B1 = 2000 Then
                    Bk = 700
                Else
                    If B1 = 2900 Then
                        Bk = 1000
                    Else
                        If B1 = 3400 Then
                            Bk = 1200
                        Else
                            If B1 = 4400 Then
                                Bk = 1500
                            Else
                                If B1 = 5800 Then
                                    Bk = 2000
                                Else
                                    If B1 = 6800 Then
                                        Bk = 2300
                                    Else
                                        If B1 = 7700 Then
                                            Bk = 2600
                                        Else
                                            If B1 = 11600 Then
                                                Bk = 3900
                                            Else
                                                Bk = CInt(B1 / 3)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T1 = T1 + Bk * 3 + R1
                T2 = T2 - Bk
                T3 = T3 - Bk
                T4 = T4 - Bk
                R3 = 1
            End If


            ' Otherwise the checked seat pays Bo and the other two pay Bk, taken from the table or
            ' from B1 / 4 and B1 / 2. Example: B1 = 3900 gives Bk = 1000 and Bo = 2000, so T1
            ' gains 4000 plus R1. An unlisted 6000 gives 1500 and 3000.
            If RadioButton1.Checked = False Then
                If B1 = 1000 Then
                    Bk = 300
                    Bo = 500
                Else
                    If B1 = 1300 Then
                        Bk = 400
                        Bo = 700
                    Else
                        If B1 = 2300 Then
                            Bk = 600
                            Bo = 1200
                        Else
                            If B1 = 2600 Then
                                Bk = 700
                                Bo = 1300
                            Else
                                If B1 = 2900 Then
                                    Bk = 800
                                    Bo = 1500
                                Else
                                    If B1 = 3900 Then
                                        Bk = 1000
                                        Bo = 2000
                                    Else
                                        If B1 = 4500 Then
                                            Bk = 1200
                                            Bo = 2300
                                        Else
                                            If B1 = 5800 Then
                                                Bk = 1500
                                                Bo = 2900
                                            Else
                                                If B1 = 7700 Then
                                                    Bk = 2000
                                                    Bo = 3900
                                                Else
                                                    Bk = CInt(B1 / 4)
                                                    Bo = CInt(B1 / 2)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T1 = T1 + Bk * 2 + Bo + R1
                R3 = 2
                ' The seat that pays Bo follows whichever RadioButton is checked.
                If RadioButton2.Checked = True Then
                    T2 = T2 - Bo
                    T3 = T3 - Bk
                    T4 = T4 - Bk
                Else
                    If RadioButton3.Checked = True Then
                        T2 = T2 - Bk
                        T3 = T3 - Bo
                        T4 = T4 - Bk
                    Else
                        If RadioButton4.Checked = True Then
                            T2 = T2 - Bk
                            T3 = T3 - Bk
                            T4 = T4 - Bo
                        End If
                    End If
                End If
            End If
            '本場
            T1 = T1 + tu * h
            ' Each other seat pays a third of tu × h, rounded by CInt. Example: tu = 300 and h = 2
            ' give the winner 600 and take 200 from each; tu = 100 and h = 1 give 100 and take 33
            ' from each.
            T2 = CInt(T2 - ((tu * h) / 3))
            T3 = CInt(T3 - ((tu * h) / 3))
            T4 = CInt(T4 - ((tu * h) / 3))
            ' owari writes the row under the label of the hand just finished, before renchan or
            ' brenchan changes Label6.
            owari()
            If R3 = 1 Then
                renchan()
            End If
            If R3 = 2 Then
                brenchan()
            End If
        End If

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Keeps T1 equal to the box, whether the text was typed or set by code. Text that is not an
    ''' integer, such as an empty or half-typed box, leaves T1 at its last value.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim value As Integer
        If Integer.TryParse(TextBox2.Text, value) Then
            T1 = value
        End If
    End Sub

    ''' <summary>
    ''' Same deposit toggle as CheckBox1_Click, for seat 2 using R22 and T2.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        If CheckBox2.Checked = True Then
            If R22 <> 1000 Then
                R22 = 1000
                T2 = T2 - R22
                R1 = R1 + R22
            End If
        End If
        If CheckBox2.Checked = False Then
            If R22 = 1000 Then
                T2 = T2 + R22
                R1 = R1 - R22
                R22 = 0
            End If
        End If
        TextBox3.Text = T2
    End Sub

    ''' <summary>
    ''' Same deposit toggle as CheckBox1_Click, for seat 3 using R23 and T3.
    ''' </summary>
    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        If CheckBox3.Checked = True Then
            If R23 <> 1000 Then
                R23 = 1000
                T3 = T3 - R23
                R1 = R1 + R23
            End If
        End If
        If CheckBox3.Checked = False Then
            If R23 = 1000 Then
                T3 = T3 + R23
                R1 = R1 - R23
                R23 = 0
            End If
        End If
        TextBox4.Text = T3
    End Sub

    ''' <summary>
    ''' Same deposit toggle as CheckBox1_Click, for seat 4 using R24 and T4.
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        If CheckBox4.Checked = True Then
            If R24 <> 1000 Then
                R24 = 1000
                T4 = T4 - R24
                R1 = R1 + R24
            End If
        End If
        If CheckBox4.Checked = False Then
            If R24 = 1000 Then
                T4 = T4 + R24
                R1 = R1 - R24
                R24 = 0
            End If
        End If
        TextBox5.Text = T4

    End Sub

    ''' <summary>
    ''' Gives other forms get and set access to Label3. This form seeds that label before a dialog
    ''' and parses it as the result after the dialog closes.
    ''' </summary>
    Public Property LabelText() As String
        Get
            Return Label3.Text
        End Get
        Set(ByVal str As String)
            Label3.Text = str
        End Set
    End Property



    ''' <summary>
    ''' Scores a win for seat 2 paid by one other seat, chosen in Form2. Button2, Button8 and
    ''' Button10 do the same for seats 1, 3 and 4.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        If oya = 2 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form2 = New Form2(Me)

        Form2.StartPosition = FormStartPosition.CenterScreen
        Form2.ShowDialog()
        Form2.Dispose()

        If Form2.DialogResult = DialogResult.OK Then

            ' The winner gets the full amount plus the pot R1 and tu × h. The chosen payer loses
            ' the amount and tu × h but not R1. Example: B2 = 3900, R1 = 1000, h = 1 and tu = 300
            ' give T2 +5200 and the payer −4200.
            B2 = Integer.Parse(Label3.Text)
            T2 = T2 + B2 + R1 + h * tu
            ' RadioButton18, 19 and 20 pick the seat one, two or three places after the winner,
            ' here T3, T4 and T1. owari runs inside each branch, so a row is written only when one
            ' of them is checked.
            If Form2.RadioButton18.Checked = True Then
                T3 = T3 - B2 - h * tu
                owari()
            End If
            If Form2.RadioButton19.Checked = True Then
                T4 = T4 - B2 - h * tu
                owari()
            End If
            If Form2.RadioButton20.Checked = True Then
                T1 = T1 - B2 - h * tu
                owari()
            End If
            ' If seat 2 holds the checked RadioButton, renchan repeats the hand; otherwise
            ' brenchan moves ky and the seat on.
            If RadioButton2.Checked = True Then
                renchan()
            End If
            If RadioButton2.Checked = False Then
                brenchan()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Seat 1's version of Button6: RadioButton18, 19 and 20 charge T2, T3 and T4.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        If oya = 1 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form2 = New Form2(Me)
        Form2.StartPosition = FormStartPosition.CenterScreen
        Form2.ShowDialog()
        Form2.Dispose()

        If Form2.DialogResult = DialogResult.OK Then


            B1 = Integer.Parse(Label3.Text)
            T1 = T1 + B1 + R1 + h * tu
            If Form2.RadioButton18.Checked = True Then
                T2 = T2 - B1 - h * tu
                owari()
            End If
            If Form2.RadioButton19.Checked = True Then
                T3 = T3 - B1 - h * tu
                owari()
            End If
            If Form2.RadioButton20.Checked = True Then
                T4 = T4 - B1 - h * tu
                owari()
            End If
            If RadioButton1.Checked = True Then
                renchan()
            End If
            If RadioButton1.Checked = False Then
                brenchan()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Closes a scored hand: it shows the totals, appends a history row, empties the pot and
    ''' deposit markers, and shifts the undo snapshots. It leaves ky, h and the seat alone, so
    ''' callers advance the hand afterwards.
    ''' </summary>
    Private Sub owari()
        c = 0
        TextBox2.Text = T1
        TextBox3.Text = T2
        TextBox4.Text = T3
        TextBox5.Text = T4

        DataGridView1.Rows.Add()

        Dim index As Integer = DataGridView1.Rows.Count - 1
        ' Column 0 takes the hand label as it stands before any advance, shown bold white on
        ' green. Columns 1–4 take the four totals.
        DataGridView1.Rows(index).Cells(0).Value = Label6.Text
        DataGridView1.Rows(index).Cells(0).Style.BackColor = Color.LimeGreen
        DataGridView1.Rows(index).Cells(0).Style.Font = New Font("MS UI Gothic", 10, Me.Font.Style Or FontStyle.Bold)
        DataGridView1.Rows(index).Cells(0).Style.ForeColor = Color.White
        DataGridView1.Rows(index).Cells(1).Value = TextBox2.Text
        DataGridView1.Rows(index).Cells(2).Value = TextBox3.Text
        DataGridView1.Rows(index).Cells(3).Value = TextBox4.Text
        DataGridView1.Rows(index).Cells(4).Value = TextBox5.Text
        DataGridView1.CurrentCell = Nothing

        ' The pot has just been paid to the winner, so it and the per-seat deposit markers go back
        ' to 0.
        R1 = 0
        R21 = 0
        R22 = 0
        R23 = 0
        R24 = 0

        ' Unchecking in code raises no Click, so the CheckBox Click handlers run no refund here.
        CheckBox1.Checked = False

        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False

        ' The previous recorded totals move to mmt before mt takes the new ones, which lets
        ' Button12 restore the state from before this record. Int converts the box text to a
        ' number.
        mmt1 = mt1
        mmt2 = mt2
        mmt3 = mt3
        mmt4 = mt4
        mt1 = Int(TextBox2.Text)
        mt2 = Int(TextBox3.Text)
        mt3 = Int(TextBox4.Text)
        mt4 = Int(TextBox5.Text)


        ' m = 0 allows exactly one undo of this record.
        m = 0
    End Sub

    ''' <summary>
    ''' Seat 2's self-draw win. The Bk and Bo tables and rounding work as in Button1, with seat 2
    ''' collecting.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        If oya = 2 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form5 = New Form5(Me)
        Form5.StartPosition = FormStartPosition.CenterScreen
        Form5.ShowDialog()
        Form5.Dispose()

        If Form5.DialogResult = DialogResult.OK Then

            B2 = Integer.Parse(Label3.Text)

            If RadioButton2.Checked = True Then
                If B2 = 2000 Then
                    Bk = 700
                Else
                    If B2 = 2900 Then
                        Bk = 1000
                    Else
                        If B2 = 3400 Then
                            Bk = 1200
                        Else
                            If B2 = 4400 Then
                                Bk = 1500
                            Else
                                If B2 = 5800 Then
                                    Bk = 2000
                                Else
                                    If B2 = 6800 Then
                                        Bk = 2300
                                    Else
                                        If B2 = 7700 Then
                                            Bk = 2600
                                        Else
                                            If B2 = 11600 Then
                                                Bk = 3900
                                            Else
                                                Bk = CInt(B2 / 3)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T2 = T2 + Bk * 3 + R1
                T1 = T1 - Bk
                T3 = T3 - Bk
                T4 = T4 - Bk
                R3 = 1
            End If
            If RadioButton2.Checked = False Then
                If B2 = 1000 Then
                    Bk = 300
                    Bo = 500
                Else
                    If B2 = 1300 Then
                        Bk = 400
                        Bo = 700
                    Else
                        If B2 = 2300 Then
                            Bk = 600
                            Bo = 1200
                        Else
                            If B2 = 2600 Then
                                Bk = 700
                                Bo = 1300
                            Else
                                If B2 = 2900 Then
                                    Bk = 800
                                    Bo = 1500
                                Else
                                    If B2 = 3900 Then
                                        Bk = 1000
                                        Bo = 2000
                                    Else
                                        If B2 = 4500 Then
                                            Bk = 1200
                                            Bo = 2300
                                        Else
                                            If B2 = 5800 Then
                                                Bk = 1500
                                                Bo = 2900
                                            Else
                                                If B2 = 7700 Then
                                                    Bk = 2000
                                                    Bo = 3900
                                                Else
                                                    Bk = CInt(B2 / 4)
                                                    Bo = CInt(B2 / 2)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T2 = T2 + Bk * 2 + Bo + R1
                R3 = 2
                If RadioButton1.Checked = True Then
                    T1 = T1 - Bo
                    T3 = T3 - Bk
                    T4 = T4 - Bk
                Else
                    If RadioButton3.Checked = True Then
                        T1 = T1 - Bk
                        T3 = T3 - Bo
                        T4 = T4 - Bk
                    Else
                        If RadioButton4.Checked = True Then
                            T1 = T1 - Bk
                            T3 = T3 - Bk
                            T4 = T4 - Bo
                        End If
                    End If
                End If
            End If
            '本場
            T1 = CInt(T1 - ((tu * h) / 3))
            ' Seat 2 collects tu × h in full and each other seat pays a third, rounded by CInt.
            T2 = T2 + tu * h
            T3 = CInt(T3 - ((tu * h) / 3))
            T4 = CInt(T4 - ((tu * h) / 3))
            owari()
            If R3 = 1 Then
                renchan()
            End If
            If R3 = 2 Then
                brenchan()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Seat 3's self-draw win. The tables and rounding work as in Button1, with seat 3 collecting
    ''' and oya compared with 3.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        If oya = 3 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form5 = New Form5(Me)
        Form5.StartPosition = FormStartPosition.CenterScreen
        Form5.ShowDialog()
        Form5.Dispose()

        If Form5.DialogResult = DialogResult.OK Then

            B3 = Integer.Parse(Label3.Text)

            If RadioButton3.Checked = True Then
                If B3 = 2000 Then
                    Bk = 700
                Else
                    If B3 = 2900 Then
                        Bk = 1000
                    Else
                        If B3 = 3400 Then
                            Bk = 1200
                        Else
                            If B3 = 4400 Then
                                Bk = 1500
                            Else
                                If B3 = 5800 Then
                                    Bk = 2000
                                Else
                                    If B3 = 6800 Then
                                        Bk = 2300
                                    Else
                                        If B3 = 7700 Then
                                            Bk = 2600
                                        Else
                                            If B3 = 11600 Then
                                                Bk = 3900
                                            Else
                                                Bk = CInt(B3 / 3)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T3 = T3 + Bk * 3 + R1
                T1 = T1 - Bk
                T2 = T2 - Bk
                T4 = T4 - Bk
                R3 = 1
            End If
            If RadioButton3.Checked = False Then
                If B3 = 1000 Then
                    Bk = 300
                    Bo = 500
                Else
                    If B3 = 1300 Then
                        Bk = 400
                        Bo = 700
                    Else
                        If B3 = 2300 Then
                            Bk = 600
                            Bo = 1200
                        Else
                            If B3 = 2600 Then
                                Bk = 700
                                Bo = 1300
                            Else
                                If B3 = 2900 Then
                                    Bk = 800
                                    Bo = 1500
                                Else
                                    If B3 = 3900 Then
                                        Bk = 1000
                                        Bo = 2000
                                    Else
                                        If B3 = 4500 Then
                                            Bk = 1200
                                            Bo = 2300
                                        Else
                                            If B3 = 5800 Then
                                                Bk = 1500
                                                Bo = 2900
                                            Else
                                                If B3 = 7700 Then
                                                    Bk = 2000
                                                    Bo = 3900
                                                Else
                                                    Bk = CInt(B3 / 4)
                                                    Bo = CInt(B3 / 2)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T3 = T3 + Bk * 2 + Bo + R1
                R3 = 2
                If RadioButton1.Checked = True Then
                    T1 = T1 - Bo
                    T2 = T2 - Bk
                    T4 = T4 - Bk
                Else
                    If RadioButton2.Checked = True Then
                        T1 = T1 - Bk
                        T2 = T2 - Bo
                        T4 = T4 - Bk
                    Else
                        If RadioButton4.Checked = True Then
                            T1 = T1 - Bk
                            T2 = T2 - Bk
                            T4 = T4 - Bo
                        End If
                    End If
                End If
            End If
            '本場
            T1 = CInt(T1 - ((tu * h) / 3))
            T2 = CInt(T2 - ((tu * h) / 3))
            ' Seat 3 collects tu × h in full and the others pay a third each.
            T3 = T3 + tu * h
            T4 = CInt(T4 - ((tu * h) / 3))
            owari()
            If R3 = 1 Then
                renchan()
            End If
            If R3 = 2 Then
                brenchan()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Seat 4's self-draw win. The tables and rounding work as in Button1, with seat 4 collecting
    ''' and oya compared with 4.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        If oya = 4 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form5 = New Form5(Me)
        Form5.StartPosition = FormStartPosition.CenterScreen
        Form5.ShowDialog()
        Form5.Dispose()

        If Form5.DialogResult = DialogResult.OK Then

            B4 = Integer.Parse(Label3.Text)

            If RadioButton4.Checked = True Then
                If B4 = 2000 Then
                    Bk = 700
                Else
                    If B4 = 2900 Then
                        Bk = 1000
                    Else
                        If B4 = 3400 Then
                            Bk = 1200
                        Else
                            If B4 = 4400 Then
                                Bk = 1500
                            Else
                                If B4 = 5800 Then
                                    Bk = 2000
                                Else
                                    If B4 = 6800 Then
                                        Bk = 2300
                                    Else
                                        If B4 = 7700 Then
                                            Bk = 2600
                                        Else
                                            If B4 = 11600 Then
                                                Bk = 3900
                                            Else
                                                Bk = CInt(B4 / 3)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T4 = T4 + Bk * 3 + R1
                T1 = T1 - Bk
                T2 = T2 - Bk
                T3 = T3 - Bk
                R3 = 1
            End If
            If RadioButton4.Checked = False Then
                If B4 = 1000 Then
                    Bk = 300
                    Bo = 500
                Else
                    If B4 = 1300 Then
                        Bk = 400
                        Bo = 700
                    Else
                        If B4 = 2300 Then
                            Bk = 600
                            Bo = 1200
                        Else
                            If B4 = 2600 Then
                                Bk = 700
                                Bo = 1300
                            Else
                                If B4 = 2900 Then
                                    Bk = 800
                                    Bo = 1500
                                Else
                                    If B4 = 3900 Then
                                        Bk = 1000
                                        Bo = 2000
                                    Else
                                        If B4 = 4500 Then
                                            Bk = 1200
                                            Bo = 2300
                                        Else
                                            If B4 = 5800 Then
                                                Bk = 1500
                                                Bo = 2900
                                            Else
                                                If B4 = 7700 Then
                                                    Bk = 2000
                                                    Bo = 3900
                                                Else
                                                    Bk = CInt(B4 / 4)
                                                    Bo = CInt(B4 / 2)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                T4 = T4 + Bk * 2 + Bo + R1
                R3 = 2
                If RadioButton1.Checked = True Then
                    T1 = T1 - Bo
                    T2 = T2 - Bk
                    T3 = T3 - Bk
                Else
                    If RadioButton2.Checked = True Then
                        T1 = T1 - Bk
                        T2 = T2 - Bo
                        T3 = T3 - Bk
                    Else
                        If RadioButton3.Checked = True Then
                            T1 = T1 - Bk
                            T2 = T2 - Bk
                            T3 = T3 - Bo
                        End If
                    End If
                End If
            End If
            '本場
            T1 = CInt(T1 - ((tu * h) / 3))
            T2 = CInt(T2 - ((tu * h) / 3))
            T3 = CInt(T3 - ((tu * h) / 3))
            ' Seat 4 collects tu × h in full and the others pay a third each.
            T4 = T4 + tu * h
            owari()
            If R3 = 1 Then
                renchan()
            End If
            If R3 = 2 Then
                brenchan()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Seat 3's version of Button6: RadioButton18, 19 and 20 charge T4, T1 and T2.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        If oya = 3 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form2 = New Form2(Me)
        Form2.StartPosition = FormStartPosition.CenterScreen
        Form2.ShowDialog()
        Form2.Dispose()

        If Form2.DialogResult = DialogResult.OK Then

            B3 = Integer.Parse(Label3.Text)
            T3 = T3 + B3 + R1 + h * tu
            If Form2.RadioButton18.Checked = True Then
                T4 = T4 - B3 - h * tu
                owari()
            End If
            If Form2.RadioButton19.Checked = True Then
                T1 = T1 - B3 - h * tu
                owari()
            End If
            If Form2.RadioButton20.Checked = True Then
                T2 = T2 - B3 - h * tu
                owari()
            End If
            If RadioButton3.Checked = True Then
                renchan()
            End If
            If RadioButton3.Checked = False Then
                brenchan()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Seat 4's version of Button6: RadioButton18, 19 and 20 charge T1, T2 and T3.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        If oya = 4 Then
            oy = 2
        Else
            oy = 1

        End If
        Label3.Text = oy


        Form2 = New Form2(Me)
        Form2.StartPosition = FormStartPosition.CenterScreen
        Form2.ShowDialog()
        Form2.Dispose()

        If Form2.DialogResult = DialogResult.OK Then

            B4 = Integer.Parse(Label3.Text)
            T4 = T4 + B4 + R1 + h * tu
            If Form2.RadioButton18.Checked = True Then
                T1 = T1 - B4 - h * tu
                owari()
            End If
            If Form2.RadioButton19.Checked = True Then
                T2 = T2 - B4 - h * tu
                owari()
            End If
            If Form2.RadioButton20.Checked = True Then
                T3 = T3 - B4 - h * tu
                owari()
            End If
            If RadioButton4.Checked = True Then
                renchan()
            End If
            If RadioButton4.Checked = False Then
                brenchan()
            End If
        End If
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Records a drawn hand the way owari records a win, with two differences. It first saves ky
    ''' and h into mky and mh, because tenpai or noten changes them right after. It also leaves R1
    ''' untouched, so deposits stay in the pot for the next winner while the per-seat markers
    ''' R21–R24 are cleared.
    ''' </summary>
    Private Sub ryukyoku()
        mky = ky
        mh = h
        TextBox2.Text = T1
        TextBox3.Text = T2
        TextBox4.Text = T3
        TextBox5.Text = T4

        DataGridView1.Rows.Add()

        Dim index As Integer = DataGridView1.Rows.Count - 1
        DataGridView1.Rows(index).Cells(0).Value = Label6.Text
        DataGridView1.Rows(index).Cells(0).Style.BackColor = Color.LimeGreen
        DataGridView1.Rows(index).Cells(0).Style.Font = New Font("MS UI Gothic", 10, Me.Font.Style Or FontStyle.Bold)
        DataGridView1.Rows(index).Cells(0).Style.ForeColor = Color.White
        DataGridView1.Rows(index).Cells(1).Value = TextBox2.Text
        DataGridView1.Rows(index).Cells(2).Value = TextBox3.Text
        DataGridView1.Rows(index).Cells(3).Value = TextBox4.Text
        DataGridView1.Rows(index).Cells(4).Value = TextBox5.Text
        DataGridView1.CurrentCell = Nothing

        CheckBox1.Checked = False

        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False

        ' The snapshots shift as in owari, so Button12 can restore the totals from before this
        ' draw.
        mmt1 = mt1
        mmt2 = mt2
        mmt3 = mt3
        mmt4 = mt4

        m = 0
        c = 0
        mt1 = Int(TextBox2.Text)
        mt2 = Int(TextBox3.Text)
        mt3 = Int(TextBox4.Text)
        mt4 = Int(TextBox5.Text)

        R21 = 0
        R22 = 0
        R23 = 0
        R24 = 0

    End Sub

    ''' <summary>
    ''' Handles a draw where the checked seat keeps its turn. ren is cleared so Button12 will not
    ''' rotate back, the row is recorded, and only h rises. Example: 東場3局1本場 becomes 東場3局2本場.
    ''' </summary>
    Private Sub tenpai()
        ren = 0
        Call ryukyoku()
        h = h + 1
        If ky <= 4 Then
            Label6.Text = ka & "場" & ky & "局" & h & "本場"
        Else
            ' Hands 5–8 show as 1–4 under the current ka, which noten or brenchan set to 南 when ky
            ' reached 5.
            Label6.Text = ka & "場" & ky - 4 & "局" & h & "本場"
        End If

    End Sub
    ''' <summary>
    ''' Handles a draw where the hand passes on: ky and h both rise and the checked seat moves on.
    ''' Example: ky = 4 and h = 1 become ky = 5 and h = 2, shown as 南場1局2本場.
    ''' </summary>
    Private Sub noten()
        ren = 1
        Call ryukyoku()
        ky = ky + 1
        h = h + 1

        If ky <= 4 Then
            ka = "東"

            Label6.Text = ka & "場" & ky & "局" & h & "本場"
        Else
            ka = "南"
            Label6.Text = ka & "場" & ky - 4 & "局" & h & "本場"

        End If
        ' From ky 9 on, the label shows gameover. ky keeps counting if play continues.
        If ky >= 9 Then
            Label6.Text = "gameover"
        End If


        ' Rotation goes 1→2→3→4→1. The final else also checks RadioButton1 when none of the four
        ' is checked.
        If RadioButton1.Checked = True Then
            RadioButton2.Checked = True
        Else
            If RadioButton2.Checked = True Then
                RadioButton3.Checked = True
            Else
                If RadioButton3.Checked = True Then
                    RadioButton4.Checked = True
                Else
                    RadioButton1.Checked = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles a win by the checked seat. mky and mh are saved for Button12, h rises, and ky and
    ''' the seat stay.
    ''' </summary>
    Private Sub renchan()
        mky = ky
        mh = h
        ren = 0

        h = h + 1
        If ky <= 4 Then
            Label6.Text = ka & "場" & ky & "局" & h & "本場"
        Else
            Label6.Text = ka & "場" & ky - 4 & "局" & h & "本場"
        End If

    End Sub

    ''' <summary>
    ''' Handles a win by another seat: ky rises, h returns to 0 and the seat rotates. Example:
    ''' 東場4局2本場 becomes 南場1局0本場.
    ''' </summary>
    Private Sub brenchan()
        mky = ky
        mh = h

        ky = ky + 1
        h = 0
        ren = 1

        If ky <= 4 Then
            ka = "東"

            Label6.Text = ka & "場" & ky & "局" & h & "本場"
        Else
            ka = "南"
            Label6.Text = ka & "場" & ky - 4 & "局" & h & "本場"

        End If
        If ky >= 9 Then
            Label6.Text = "gameover"
        End If


        If RadioButton1.Checked = True Then
            RadioButton2.Checked = True
        Else
            If RadioButton2.Checked = True Then
                RadioButton3.Checked = True
            Else
                If RadioButton3.Checked = True Then
                    RadioButton4.Checked = True
                Else
                    ' Unlike noten, nothing is checked here when no seat button is checked.
                    If RadioButton4.Checked = True Then
                        RadioButton1.Checked = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Full reset: every total back to dten, riichi pot emptied, round back to 東場1局0本場, history
    ''' cleared, player 1 dealer. k is 1 so the next start click asks again, and m is 1 so there is
    ''' nothing to undo.
    ''' </summary>
    Private Sub licet()
        T1 = dten
        T2 = dten
        T3 = dten
        T4 = dten

        B1 = 0
        B2 = 0
        B3 = 0
        B4 = 0

        k = 1
        ky = 1
        h = 0
        R1 = 0
        R21 = 0
        R22 = 0
        R23 = 0
        R24 = 0
        TextBox2.Text = T1
        TextBox3.Text = T2
        TextBox4.Text = T3
        TextBox5.Text = T4

        CheckBox1.Checked = False

        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False

        ' mmt keeps its old values, which cannot be restored because m = 1 blocks Button12 until
        ' the next record shifts mt into mmt.
        mt1 = dten
        mt2 = dten
        mt3 = dten
        mt4 = dten

        m = 1
        c = 0
        DataGridView1.Rows.Clear()
        ' k was set to 1 above, so this label update runs on every reset.
        If k = 1 Then
            ka = "東"

            Label6.Text = ka & "場" & ky & "局" & h & "本場"
        End If

        ' If RadioButton1 was not already checked, this raises its CheckedChanged handler and oya
        ' becomes 1.
        RadioButton1.Checked = True
    End Sub
    ''' <summary>
    ''' Keeps T2 equal to TextBox3; non-integer text leaves T2 as it was.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim value As Integer
        If Integer.TryParse(TextBox3.Text, value) Then
            T2 = value
        End If
    End Sub

    ''' <summary>
    ''' Keeps T3 equal to TextBox4; non-integer text leaves T3 as it was.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Dim value As Integer
        If Integer.TryParse(TextBox4.Text, value) Then
            T3 = value
        End If
    End Sub

    ''' <summary>
    ''' Keeps T4 equal to TextBox5; non-integer text leaves T4 as it was.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Dim value As Integer
        If Integer.TryParse(TextBox5.Text, value) Then
            T4 = value
        End If
    End Sub

    ''' <summary>
    ''' Applies settings after Form4 closes with OK. tu is parsed from this form's Label3 and dten
    ''' from Form4.TextBox1. All four boxes and mt snapshots then take the new start total, and the
    ''' TextChanged handlers copy it into T1–T4. The round counters and the history grid stay as
    ''' they were.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Form4 = New Form4()
        Form4.StartPosition = FormStartPosition.CenterScreen
        Form4.ShowDialog()

        If Form4.DialogResult = DialogResult.OK Then
            tu = Integer.Parse(Label3.Text)
            dten = Int(Form4.TextBox1.Text)
            TextBox2.Text = Str(dten)
            TextBox3.Text = Str(dten)
            TextBox4.Text = Str(dten)
            TextBox5.Text = Str(dten)
            mt1 = dten
            mt2 = dten
            mt3 = dten
            mt4 = dten
        End If
        Form4.Dispose()
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Context-menu shortcut for the one-step undo in Button12.
    ''' </summary>
    Private Sub 直前の動作を戻すToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 直前の動作を戻すToolStripMenuItem.Click
        Button12.PerformClick()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Undoes the most recent record once. It restores the hand counters and seat unless that
    ''' record came from Button13, writes the mmt totals back, and removes the last grid row. m is 1
    ''' afterwards, so another click only shows the message until a new record is made.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If m <> 1 Then
            If c <> 1 Then
                ' mh and mky were saved before the last advance. Example: undoing a brenchan from
                ' 東場4局2本場 to 南場1局0本場 restores ky = 4 and h = 2, and the label code below sets ka
                ' back to 東.
                h = mh
                ky = mky
                ' ren is set by noten and brenchan, and cleared by renchan, tenpai and the end of
                ' this handler. While it is set, the dealer steps back one seat (4→3→2→1→4), the
                ' reverse of the forward rotation.
                If ren = 1 Then
                    If RadioButton4.Checked = True Then
                        RadioButton3.Checked = True
                    Else
                        If RadioButton3.Checked = True Then
                            RadioButton2.Checked = True
                        Else
                            If RadioButton2.Checked = True Then
                                RadioButton1.Checked = True
                            Else
                                If RadioButton1.Checked = True Then
                                    RadioButton4.Checked = True
                                End If
                            End If
                        End If
                    End If
                End If
                If ky <= 4 Then
                    ka = "東"
                    Label6.Text = ka & "場" & ky & "局" & h & "本場"
                Else
                    ka = "南"
                    Label6.Text = ka & "場" & ky - 4 & "局" & h & "本場"
                End If

            End If
            ' mmt holds the totals from before the last recorded result, because each record
            ' shifts mt into mmt before storing the new totals. Str gives non-negative numbers a
            ' leading space, which Integer.TryParse in the TextChanged handlers accepts, so T1..T4
            ' follow the boxes. mt takes the restored totals too, so the next record shifts those.
            TextBox2.Text = Str(mmt1)
            TextBox3.Text = Str(mmt2)
            TextBox4.Text = Str(mmt3)
            TextBox5.Text = Str(mmt4)
            mt1 = mmt1
            mt2 = mmt2
            mt3 = mmt3
            mt4 = mmt4
            Dim index As Integer = DataGridView1.RowCount - 1
            DataGridView1.ClearSelection()
            If index >= 0 Then
                DataGridView1.Rows(index).Selected = True
            End If
            ' Removal goes through SelectedRows. The user's own selection was cleared above, so
            ' the last row is the only one selected and the only one removed.
            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                '新しい行でない場合、
                If Not row.IsNewRow Then
                    '選択行を削除する
                    DataGridView1.Rows.Remove(row)
                End If
            Next
        End If
        ' m is still 1 here only when this click had nothing to undo, because the reset to 1 comes
        ' after.
        If m = 1 Then
            MsgBox("それ以上は戻れません")
        End If
        m = 1

        ren = 0
    End Sub

    ''' <summary>
    ''' Applies a fixed penalty to the player chosen in Form7, whose options show the four player
    ''' names. If that player holds the checked seat, they pay 4000 to each other seat, 12000 in
    ''' all. Anyone else pays 8000: 4000 to the checked seat and 2000 to each of the other two. ky,
    ''' h and the seat do not change.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If Label6.Text = "Mahjong Marker 2.0" Then
            Button3.PerformClick()
        End If
        Form7 = New Form7()
        Form7.RadioButton1.Text = TextBox1.Text
        Form7.RadioButton2.Text = TextBox6.Text
        Form7.RadioButton3.Text = TextBox7.Text
        Form7.RadioButton4.Text = TextBox8.Text
        Form7.ShowDialog()
        Form7.Dispose()
        If Form7.DialogResult = DialogResult.OK Then
            ' c = 1 marks this record as one that did not move the hand, so Button12 restores only
            ' totals and the grid row.
            mky = ky
            mh = h
            c = 1
            If CheckBox1.Checked = True Then
                CheckBox1.Checked = False
            End If
            If CheckBox2.Checked = True Then
                CheckBox2.Checked = False
            End If
            If CheckBox3.Checked = True Then
                CheckBox3.Checked = False
            End If
            If CheckBox4.Checked = True Then
                CheckBox4.Checked = False
            End If
            If Form7.RadioButton1.Checked = True Then
                If RadioButton1.Checked = True Then
                    Bk = 4000
                    T1 = T1 - Bk * 3
                    T2 = T2 + Bk
                    T3 = T3 + Bk
                    T4 = T4 + Bk
                Else
                    Bk = 2000
                    Bo = 4000
                    T1 = T1 - Bk * 2 - Bo
                    If RadioButton2.Checked = True Then
                        T2 = T2 + Bo
                        T3 = T3 + Bk
                        T4 = T4 + Bk
                    Else
                        If RadioButton3.Checked = True Then
                            T2 = T2 + Bk
                            T3 = T3 + Bo
                            T4 = T4 + Bk
                        Else
                            If RadioButton4.Checked = True Then
                                T2 = T2 + Bk
                                T3 = T3 + Bk
                                T4 = T4 + Bo
                            End If
                        End If
                    End If
                End If
            End If

            If Form7.RadioButton2.Checked = True Then
                If RadioButton2.Checked = True Then
                    Bk = 4000
                    T2 = T2 - Bk * 3
                    T1 = T1 + Bk
                    T3 = T3 + Bk
                    T4 = T4 + Bk
                Else
                    Bk = 2000
                    Bo = 4000
                    T2 = T2 - Bk * 2 - Bo
                    If RadioButton1.Checked = True Then
                        T1 = T1 + Bo
                        T3 = T3 + Bk
                        T4 = T4 + Bk
                    Else
                        If RadioButton3.Checked = True Then
                            T1 = T1 + Bk
                            T3 = T3 + Bo
                            T4 = T4 + Bk
                        Else
                            If RadioButton4.Checked = True Then
                                T1 = T1 + Bk
                                T3 = T3 + Bk
                                T4 = T4 + Bo
                            End If
                        End If
                    End If
                End If
            End If
            If Form7.RadioButton3.Checked = True Then
                If RadioButton3.Checked = True Then
                    Bk = 4000
                    T3 = T3 - Bk * 3
                    T1 = T1 + Bk
                    T2 = T2 + Bk
                    T4 = T4 + Bk
                Else
                    Bk = 2000
                    Bo = 4000
                    T3 = T3 - Bk * 2 - Bo
                    If RadioButton1.Checked = True Then
                        T1 = T1 + Bo
                        T2 = T2 + Bk
                        T4 = T4 + Bk
                    Else
                        If RadioButton2.Checked = True Then
                            T1 = T1 + Bk
                            T2 = T2 + Bo
                            T4 = T4 + Bk
                        Else
                            If RadioButton4.Checked = True Then
                                T1 = T1 + Bk
                                T2 = T2 + Bk
                                T4 = T4 + Bo
                            End If
                        End If
                    End If
                End If
            End If
            If Form7.RadioButton4.Checked = True Then
                If RadioButton4.Checked = True Then
                    Bk = 4000
                    T4 = T4 - Bk * 3
                    T1 = T1 + Bk
                    T2 = T2 + Bk
                    T3 = T3 + Bk
                Else
                    Bk = 2000
                    Bo = 4000
                    T4 = T4 - Bk * 2 - Bo
                    If RadioButton1.Checked = True Then
                        T1 = T1 + Bo
                        T2 = T2 + Bk
                        T3 = T3 + Bk
                    Else
                        If RadioButton2.Checked = True Then
                            T1 = T1 + Bk
                            T2 = T2 + Bo
                            T3 = T3 + Bk
                        Else
                            If RadioButton3.Checked = True Then
                                T1 = T1 + Bk
                                T2 = T2 + Bk
                                T3 = T3 + Bo
                            End If
                        End If
                    End If
                End If
            End If

            ' The row is written as owari writes it, under the current hand label. The pot and
            ' deposit markers are then cleared the same way.
            TextBox2.Text = T1
            TextBox3.Text = T2
            TextBox4.Text = T3
            TextBox5.Text = T4

            DataGridView1.Rows.Add()

            Dim index As Integer = DataGridView1.Rows.Count - 1
            DataGridView1.Rows(index).Cells(0).Value = Label6.Text
            DataGridView1.Rows(index).Cells(0).Style.BackColor = Color.LimeGreen
            DataGridView1.Rows(index).Cells(0).Style.Font = New Font("MS UI Gothic", 10, Me.Font.Style Or FontStyle.Bold)
            DataGridView1.Rows(index).Cells(0).Style.ForeColor = Color.White
            DataGridView1.Rows(index).Cells(1).Value = TextBox2.Text
            DataGridView1.Rows(index).Cells(2).Value = TextBox3.Text
            DataGridView1.Rows(index).Cells(3).Value = TextBox4.Text
            DataGridView1.Rows(index).Cells(4).Value = TextBox5.Text
            DataGridView1.CurrentCell = Nothing

            R1 = 0
            R21 = 0
            R22 = 0
            R23 = 0
            R24 = 0

            ' The snapshots shift as in owari, so an undo returns the totals from before the
            ' penalty.
            mmt1 = mt1
            mmt2 = mt2
            mmt3 = mt3
            mmt4 = mt4

            mt1 = Int(TextBox2.Text)
            mt2 = Int(TextBox3.Text)
            mt3 = Int(TextBox4.Text)
            mt4 = Int(TextBox5.Text)

            ' m = 0 allows this penalty to be undone, with c still 1.
            m = 0

        End If
    End Sub

    ''' <summary>
    ''' Shows Form8 modally. The ヘルプ menu item reaches it by clicking this button.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Form8 = New Form8()
        Form8.ShowDialog()
        Form8.Dispose()
    End Sub

    Private Sub ヘルプToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem.Click
        Button14.PerformClick()
    End Sub


End Class
