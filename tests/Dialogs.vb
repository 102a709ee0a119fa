<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a job whose dialogs block: a timer hands each modal form that opens to the handler and
''' closes it where the handler does not take it, and the texts of the message boxes are collected.
''' </summary>
Friend Module Dialogs

    Friend Function Run(ByVal job As Action, Optional ByVal handler As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim handled As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                       If Not f.Modal OrElse Not f.Visible OrElse handled.Contains(f) Then Continue For
                                       handled.Add(f)
                                       Dim text = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       If text IsNot Nothing Then messages.Add(CStr(text.GetValue(f)))
                                       If handler Is Nothing OrElse Not handler(f) Then f.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Stop()
        End Try
        Return messages
    End Function

End Module
