''' <summary>
''' Runs a click that opens modal windows (a MessageBox or a ShowDialog) and closes each of them
''' from a timer, so that the test does not block. Returns the windows it closed, in order.
''' </summary>
Friend Module Dialogs

    Function CloseModals(ByVal click As Action) As List(Of Form)
        Dim closed As New List(Of Form)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each modal In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           closed.Add(modal)
                                           modal.Close()
                                       Next
                                   End Sub
            timer.Start()
            click()
        End Using
        Return closed
    End Function

End Module
