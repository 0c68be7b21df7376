Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lets a test go on while the program shows a form or a message box modally.
''' </summary>
Friend Module Gui

    ''' <summary>
    ''' Runs work; meanwhile a WinForms timer hands every open form to onForm, which may close it.
    ''' </summary>
    Sub Watch(ByVal work As Action, ByVal onForm As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       onForm(frm)
                                   Next
                               End Sub
        timer.Start()
        Try
            work()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs work and returns each message box it showed, as "title: text", closing them.
    ''' </summary>
    Function Messages(ByVal work As Action) As List(Of String)
        Dim seen As New List(Of String)
        Watch(work, Sub(frm)
                        If frm.GetType().Name <> "MessageBoxForm" Then Return
                        Dim text As Object = frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
                        seen.Add(frm.Text & ": " & CStr(text))
                        frm.Close()
                    End Sub)
        Return seen
    End Function

End Module
