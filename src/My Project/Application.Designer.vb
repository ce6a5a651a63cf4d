Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Random_Number_Wizard.Main
        End Sub

    End Class

End Namespace
