' Test helpers: a window thread for each test, events raised as Windows Forms raises them, and
' message boxes read and closed.
Module UI

    ' Runs body on a thread of its own, so that the default instances main and timertool and
    ' My.Application are new for it, and hands on what the body threw.
    Sub Run(ByVal body As Action)
        Dim failure As System.Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New System.Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                Finally
                    My.Forms.timertool = Nothing
                    My.Forms.main = Nothing
                End Try
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(System.Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the window thread did not finish")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Raises an event through the control's protected On... method, e.g. Raise(counter, "OnTick").
    Sub Raise(ByVal target As Object, ByVal onEvent As String)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) _
            .Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ' Runs action, closing each message box that it opens; returns their texts.
    Function MessagesOf(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function
End Module
