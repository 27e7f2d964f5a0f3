Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BannerImageExportSampleProgram.MainForm
        End Sub

    End Class

End Namespace
