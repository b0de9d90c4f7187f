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
        Dim handled As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 30}
        AddHandler t.Tick, Sub()
                               For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                   If Not f.Modal OrElse Not f.Visible OrElse handled.Contains(f) Then Continue For
                                   ' A form whose Load still runs (pumping messages with DoEvents) waits till it is shown.
                                   If Not CBool(GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)) Then Continue For
                                   handled.Add(f)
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
        End Try
        Return texts
    End Function
End Class
