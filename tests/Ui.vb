''' <summary>
''' Runs code that opens modal windows (message boxes, the program's dialogs) and answers them, as a
''' user would: a timer of the window loop finds each modal window that opens.
''' </summary>
Public NotInheritable Class Ui

    ''' <summary>
    ''' Runs action. Each message box that opens is recorded (its text) and answered with answer; each
    ''' other modal window is handed to onDialog, which must close it (or it is closed).
    ''' Returns the texts of the message boxes in order.
    ''' </summary>
    Public Shared Function Run(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK, Optional ByVal onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        ' Windows already open (the modal window that a nested call runs inside) are left alone.
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim answered As New List(Of Form)
        Dim t As New Timer With {.Interval = 30}
        AddHandler t.Tick, Sub()
                               For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                   If Not f.Modal OrElse Not f.Visible OrElse handled.Contains(f) Then Continue For
                                   ' A form whose Load still runs (pumping messages with DoEvents) waits till it is shown.
                                   If Not CBool(GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)) Then Continue For
                                   handled.Add(f)
                                   answered.Insert(0, f)
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                       f.DialogResult = answer
                                   ElseIf onDialog IsNot Nothing Then
                                       onDialog(f)
                                       If f.Visible AndAlso f.Modal Then f.Close()
                                   Else
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
            ' Disposed newest first, before the windows that own them: on Mono a window finalized
            ' after its owner fails and ends the run.
            ' A file dialog keeps its window for its next ShowDialog: that one stays.
            For Each f As Form In answered
                If f.GetType().DeclaringType IsNot GetType(CommonDialog) Then f.Dispose()
            Next
        End Try
        Return texts
    End Function
End Class
