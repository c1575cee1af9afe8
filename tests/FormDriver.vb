Imports System.Reflection

' Windows Forms runs on one thread at a time here, so the test classes take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises the forms' own events, so that their Handles clauses run, and answers the modal MsgBox.
''' </summary>
Module FormDriver

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Types the text into the box, presses Enter and returns what the MsgBox said.</summary>
    Public Function Enter(box As TextBoxBase, text As String) As String
        box.Text = text
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim messageBox As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If messageBox Is Nothing Then Return
                message = messageBox.GetType().GetField("msgbox_text", Hidden).GetValue(messageBox)
                timer.Stop()
                messageBox.Close()
            End Sub
        timer.Start()
        GetType(Control).GetMethod("OnKeyPress", Hidden).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
        timer.Dispose()
        Return message
    End Function

End Module
