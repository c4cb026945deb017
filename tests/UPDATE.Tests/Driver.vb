''' <summary>
''' The tests' child process for what ends in End. It makes the form and shows it, then checks the
''' box named by the first argument (typing the second, if any, into Text1) and clicks 実行, or
''' clicks キャンセル when the first argument is Command2. Each message box is written to standard
''' output with Label2's text at that moment, then closed. Exit code 2: the click returned.
''' A box is checked as a click checks it, through CheckState: under Mono, setting Checked does not
''' raise CheckStateChanged.
''' </summary>
Module Driver
    Function Main(ByVal args As String()) As Integer
        Dim form As New VerUP()
        form.Show()
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub() CloseMessageBoxes(form)
        closer.Start()
        If args(0) = "Command2" Then
            form.Command2.PerformClick()
        Else
            CType(form.Controls.Find(args(0), True)(0), CheckBox).CheckState = CheckState.Checked
            If args.Length > 1 Then form.Text1.Text = args(1)
            form.Command1.PerformClick()
        End If
        Return 2
    End Function

    Private Sub CloseMessageBoxes(ByVal form As VerUP)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box IsNot form Then
                Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                Console.WriteLine("MsgBox: " & text & " | Label2: " & form.Label2.Text)
                box.Close()
            End If
        Next
    End Sub
End Module
