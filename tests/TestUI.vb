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

Friend Module TestDialogs
    ''' <summary>
    ''' Answers the next modal dialog (MsgBox, InputBox) as a user would: types the text, if any, into
    ''' its box and presses the button that gives the result. The timer it returns stops once it has.
    ''' </summary>
    Function AnswerNextDialog(result As DialogResult, Optional text As String = Nothing) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                t.Stop()
                Dim all = AllControls(dialog)
                Dim box = all.OfType(Of TextBox).FirstOrDefault()
                If text IsNot Nothing Then box.Text = text
                Dim button = all.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = result)
                If button IsNot Nothing Then button.PerformClick() Else dialog.DialogResult = result
            End Sub
        t.Start()
        Return t
    End Function

    Function AllControls(parent As Control) As List(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function
End Module
