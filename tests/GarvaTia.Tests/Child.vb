' The licence tests' child process: runs the program's own entry point, and prints and closes
' each message box it shows, a line each, with the licence labels Form2 holds at that moment.
Module Child
    Sub Main(ByVal args As String())
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name <> "MessageBoxForm" Then Continue For
                    Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                    With My.Forms.Form2
                        Console.WriteLine("{0}|{1}|{2}|{3}|{4}|{5}|{6}", box.Text, text.ToString().Replace(vbCrLf, " "), .Label1.Text, .Label3.Text, .Label4.Text, .Label5.Text, .Label6.Text)
                    End With
                    box.Close()
                    Exit For
                Next
            End Sub
        timer.Start()
        If args.Length > 0 Then
            ' Form2's End button, with no licence step before it.
            Ui.Click(My.Forms.Form2.Button2)
            Console.WriteLine("still running")
            Return
        End If
        GetType(Form2).Assembly.EntryPoint.Invoke(Nothing, {args})
    End Sub
End Module
