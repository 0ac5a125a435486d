Imports System.Reflection

''' <summary>
''' Raises a control's or a timer's event through its protected On... method, as a click or a tick
''' does, so that the program's own Handles clauses run.
''' </summary>
Module FormEvents

    Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Sub Click(target As Object)
        Raise(target, "OnClick")
    End Sub

    Sub Tick(timer As Timer)
        Raise(timer, "OnTick")
    End Sub

End Module
