Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SFNET_Example_VS2005___VB.Form1
        End Sub

    End Class

End Namespace
