''' <summary>
''' Runs each test on a thread of its own with a shown Form1, and answers the message boxes and
''' dialogs that the form opens, as a user at the screen would.
''' </summary>
Friend Module Harness
    Sub WithForm(ByVal body As Action(Of Form1))
        OnOwnThread(
            Sub()
                Using form As New Form1
                    form.Show()
                    body(form)
                End Using
            End Sub)
    End Sub

    Sub OnOwnThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Calls act while a timer closes every dialog it opens, with OK unless close is given, and
    ''' returns the captions of the dialogs in the order they opened.
    ''' </summary>
    Function Dialogs(ByVal act As Action, Optional ByVal close As Action(Of Form) = Nothing) As List(Of String)
        Dim captions As New List(Of String)
        Using tick As New Timer With {.Interval = 50}
            AddHandler tick.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If Not open.Modal Then Continue For
                        captions.Add(open.Text)
                        If close Is Nothing OrElse captions.Count > 5 Then
                            open.DialogResult = DialogResult.OK
                        Else
                            close(open)
                        End If
                    Next
                End Sub
            tick.Start()
            act()
        End Using
        Return captions
    End Function

    Function Question(ByVal form As Form1) As Relay
        Return CType(GetType(Form1).GetField("Question", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Relay)
    End Function

    Function RightButton(ByVal form As Form1) As Button
        Return {form.Button1, form.Button2, form.Button3, form.Button4, form.Button5}(Question(form).Result)
    End Function

    ''' <summary>Button1, or Button2 when Button1 is the right one.</summary>
    Function WrongButton(ByVal form As Form1) As Button
        Return If(Question(form).Result = 0, form.Button2, form.Button1)
    End Function

    Sub AssertQuestionShown(ByVal form As Form1, ByVal prompt As String)
        Assert.Equal(prompt, form.ToolStripStatusLabel2.Text)
        For Each label As Label In {form.Label1, form.Label2, form.Label3, form.Label4, form.Label5, form.Label6}
            Assert.NotEqual("", label.Text)
        Next
    End Sub
    ''' <summary>Asks item's questions until word is shown, and returns the meaning on the right label.</summary>
    Function MeaningShownWith(ByVal form As Form1, ByVal item As ToolStripMenuItem, ByVal word As String) As String
        For tries = 1 To 100000
            item.PerformClick()
            If form.Label6.Text = word Then Return {form.Label1, form.Label2, form.Label3, form.Label4, form.Label5}(Question(form).Result).Text
        Next
        Return "(not shown)"
    End Function
End Module
