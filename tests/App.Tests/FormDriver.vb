''' <summary>
''' Drives a shown window as a person would: picks tabs, reads lists, and answers a message box.
''' </summary>
Public Module FormDriver
    Public Function Texts(items As IEnumerable) As String()
        Return items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>Clicks the item; a Timer reads the message box it opens and closes it.</summary>
    Public Function ClickAndReadMessageBox(item As ToolStripItem) As String
        Dim text As String = Nothing
        Dim timer As New Timer() With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    Dim field = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If field IsNot Nothing Then
                        timer.Stop()
                        text = CStr(field.GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        item.PerformClick()
        timer.Dispose()
        Return text
    End Function
End Module
