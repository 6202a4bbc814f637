''' <summary>
''' Helpers that drive the forms as a user would. CaptionsShownBy closes the message boxes
''' that a form shows while a test drives it, and keeps their captions: MessageBox.Show blocks
''' until it is closed.
''' </summary>
Friend Module Dialogs
    ''' <summary>Raises a control's Click as a mouse click does, also where the form is not shown.</summary>
    Sub RaiseClick(target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    Function CaptionsShownBy(action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           captions.Add(box.Text)
                                           box.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return captions
    End Function
End Module
