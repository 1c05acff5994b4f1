Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Dialogs
    ''' <summary>Runs action while a timer reads, answers and closes each dialog it opens.</summary>
    Function Answer(ByVal action As Action, Optional ByVal answerDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so it runs while a modal dialog opened by
        ' action is pumping messages, checking every 100 ms.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' ToList copies the modal forms first, because closing a dialog
                                   ' changes Application.OpenForms while it is being enumerated.
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       ' Mono's MessageBox keeps its text in this field.
                                       Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       ' A message box contributes its message and any other
                                       ' dialog its title, one entry for each dialog found on a
                                       ' tick.
                                       texts.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
                                       If answerDialog IsNot Nothing Then answerDialog(dialog)
                                       dialog.Close()
                                   Next
                               End Sub
        timer.Start()
        action()
        ' A dialog still open after action returns is never read or closed.
        timer.Stop()
        Return texts
    End Function
End Module
