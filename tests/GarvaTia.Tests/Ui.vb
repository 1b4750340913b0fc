Imports System.Threading

' The form tests share Application.OpenForms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs each form test on a new thread, so that it gets new default instances (My.Forms).
Module Ui
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        open.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Does the action and closes the message box it shows; gives the box's caption, or Nothing.
    Function Caption(ByVal action As Action) As String
        Dim shown As String = Nothing
        Using timer As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.GetType().Name = "MessageBoxForm" Then
                            shown = box.Text
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    Sub Click(ByVal button As Button)
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub
End Module
