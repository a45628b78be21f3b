Namespace My

    ' The compiler's My template (MyType WindowsForms) starts the program through this class.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZenroRo.frmInput
        End Sub

    End Class

End Namespace
