Imports System.Reflection

''' <summary>Test helpers that use a screen as a user would: raise a control's event the way a click does.</summary>
Friend Module TestUI
    ''' <summary>Calls a control's protected On... method, which raises the event and its handlers.</summary>
    Sub Raise(target As Object, onMethod As String, args As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>Lets the form's messages run.</summary>
    Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub
End Module
