Imports System.Reflection

' Runs an action that may open a modal message box, closes that box and returns its text.
Module FormsHelper
    Function CloseMessageBox(action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.GetType().Name = "MessageBoxForm" Then
                        timer.Stop()
                        text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Stop()
        Return text
    End Function
End Module
