''' <summary>
''' Plays a test on a thread of its own, so the program's default form instances are new for each
''' test, and answers every message box the forms show, keeping what it told the player.
''' </summary>
Friend Module Ui
    Function Play(body As Action(Of WindowsApp6.My.MyProject.MyForms)) As List(Of String)
        Dim said As New List(Of String)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim player As New Threading.Thread(
            Sub()
                Dim closer As New Timer With {.Interval = 50}
                AddHandler closer.Tick,
                    Sub()
                        For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                            said.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                            box.Close()
                        Next
                    End Sub
                closer.Start()
                Try
                    body(WindowsApp6.My.MyProject.Forms)
                Catch ex As Exception
                    failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                Finally
                    closer.Dispose()
                    For Each f In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        player.SetApartmentState(Threading.ApartmentState.STA)
        player.Start()
        player.Join()
        If failure IsNot Nothing Then failure.Throw()
        Return said
    End Function

    ''' <summary>The form of that name, or with "Form.Control", that form's control.</summary>
    Function Part(forms As WindowsApp6.My.MyProject.MyForms, path As String) As Control
        Dim names = path.Split("."c)
        Dim form As Form = CallByName(forms, names(0), CallType.Get)
        Return If(names.Length = 1, form, form.Controls.Find(names(1), True).Single())
    End Function

    ''' <summary>Lets the forms' timers run for the given time.</summary>
    Sub Wait(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
