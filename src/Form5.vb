Public Class Form5
    Dim oy As Integer
    Private Form1 As Form1

    Public Sub New(ByVal fr As Form1)
        ' Kept as Form2 keeps it: Load reads its Label3 and OK writes the points back.
        Me.Form1 = fr
        InitializeComponent()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Form1.LabelText = TextBox1.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copied once when the dialog loads, so later changes to the main window's label are not
        ' reflected here.
        Label3.Text = Form1.Label3.Text
        ' 1 for a non-dealer win, 2 for the dealer, as Form1 writes it before opening this dialog.
        oy = Integer.Parse(Label3.Text)
    End Sub

    ''' <summary>
    ''' Works the points out by Form2's rules as soon as a han is chosen. 30 fu is checked from the
    ''' start, and from 5 han the fu group is hidden, as in Form2.
    ''' </summary>
    Private Sub hantei(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, RadioButton17.CheckedChanged
        ' RadioButton6 is 70 fu and RadioButton5 is 80 fu. 6 to 7 han count as 6, 8 to 10 as 8,
        ' 11 to 12 as 12 and 13 or more as 16, the han that Form2.keisan turns into the limits.
        Dim hus() As RadioButton = {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton6, RadioButton5, RadioButton7, RadioButton8}
        Dim hans() As RadioButton = {RadioButton9, RadioButton10, RadioButton11, RadioButton12, RadioButton13, RadioButton14, RadioButton15, RadioButton16, RadioButton17}
        Dim huValues() As Integer = {30, 40, 50, 60, 70, 80, 90, 100}
        Dim hanValues() As Integer = {1, 2, 3, 4, 5, 6, 8, 12, 16}
        Dim hu As Integer = 0
        Dim han As Integer = 0
        For i As Integer = 0 To hus.Length - 1
            If hus(i).Checked Then hu = huValues(i)
        Next
        For i As Integer = 0 To hans.Length - 1
            If hans(i).Checked Then han = hanValues(i)
        Next
        GroupBox1.Visible = han <= 4
        If han <> 0 Then
            TextBox1.Text = Form2.keisan(oy, hu, han)
        End If
    End Sub
End Class
