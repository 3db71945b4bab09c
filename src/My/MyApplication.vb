Namespace My

    ' With MyType WindowsForms the compiler supplies My.Application and Sub Main; this names the
    ' window that My.Application opens at start.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AKB48scroll2.AKB48scroll2
        End Sub
    End Class
End Namespace
