' The dialogs are found in Application.OpenForms, which all threads share, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: each test runs on its own STA thread with that thread's
''' default Form1 shown, and each dialog that a click opens is answered in turn by a timer, since a
''' modal dialog runs its own message loop.
''' </summary>
Friend Module Ui
    Sub Play(ByVal test As Action(Of Form1))
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    Dim main As Form1 = Global.WindowsApplication1.My.MyProject.Forms.Form1
                    main.Show()
                    test(main)
                    main.Close()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the test hung")
        If failure IsNot Nothing Then
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    ''' <summary>An answer for a dialog of type T.</summary>
    Function Answer(Of T As Form)(ByVal act As Action(Of T)) As Action(Of Form)
        Return Sub(f As Form) act(Assert.IsType(Of T)(f))
    End Function

    ''' <summary>An answer for a message box: checks its text and presses the given button.</summary>
    Function Message(ByVal text As String, ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f As Form)
                   Assert.Equal("MessageBoxForm", f.GetType().Name)
                   Assert.Equal(text, f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                   f.DialogResult = result
               End Sub
    End Function

    ''' <summary>Clicks the button, then answers each new dialog that opens, in turn.</summary>
    Sub Click(ByVal button As Object, ParamArray answers() As Action(Of Form))
        Dim waiting As New Queue(Of Action(Of Form))(answers)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.Visible AndAlso seen.Add(f) Then
                        Try
                            waiting.Dequeue()(f)
                        Catch ex As Exception
                            ' The dialog is closed so that the click returns and the test fails.
                            If failure Is Nothing Then failure = ex
                            f.DialogResult = DialogResult.Cancel
                        End Try
                    End If
                Next
            End Sub
        timer.Start()
        If TypeOf button Is CheckBox Then
            ' A user's click: CheckBox has no PerformClick, and its OnClick toggles it and raises Click.
            GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        Else
            button.PerformClick()
        End If
        timer.Dispose()
        If failure IsNot Nothing Then
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
        Assert.Empty(waiting)
    End Sub

    ''' <summary>
    ''' Answers the ron (Form2) or tsumo (Form5) dialog with han and fu and, for ron, the discarder
    ''' (18 下家, 19 対面, 20 上家), then presses OK.
    ''' </summary>
    Function Hand(ByVal han As Integer, ByVal hu As Integer, Optional ByVal discarder As Integer = 0) As Action(Of Form)
        Return Sub(f As Form)
                   Pick(f, "RadioButton" & {0, 9, 10, 11, 12, 13}(Math.Min(han, 5)))
                   Pick(f, "RadioButton" & {1, 2, 3, 4, 6, 5, 7, 8}((hu - 30) \ 10))
                   If discarder <> 0 Then Pick(f, "RadioButton" & discarder)
                   CType(f.Controls.Find(If(TypeOf f Is Form2, "Button1", "OK_Button"), True)(0), Button).PerformClick()
               End Sub
    End Function

    Sub Pick(ByVal f As Form, ByVal name As String)
        CType(f.Controls.Find(name, True)(0), RadioButton).Checked = True
    End Sub

    ''' <summary>The four point boxes.</summary>
    Function Points(ByVal main As Form1) As Integer()
        Return {main.TextBox2, main.TextBox3, main.TextBox4, main.TextBox5}.Select(Function(box) CInt(box.Text)).ToArray()
    End Function
End Module
