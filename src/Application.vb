Namespace My

    ' The application framework's start: frmVDtoMBConvert is the main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.frmVDtoMBConvert
        End Sub

    End Class

End Namespace
