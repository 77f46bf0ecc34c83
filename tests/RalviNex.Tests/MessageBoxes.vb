Imports System.Reflection

' Message boxes would block a test: these close them from a timer while the click runs.
Module MessageBoxes

    ' Clicks the button and gives back the text of the last message box the click showed (Nothing if none);
    ' each box is closed as it appears
    Function ClickAndCloseMessageBoxes(ByVal button As Button) As String
        Return CloseMessageBoxesDuring(AddressOf button.PerformClick)
    End Function

    ' The same for any call
    Function CloseMessageBoxesDuring(ByVal work As Action) As String
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        shown = CStr(text.GetValue(f))
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        work()
        timer.Dispose()
        Return shown
    End Function

End Module
