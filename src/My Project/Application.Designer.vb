Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TipCalculator.SplashScreen1
        End Sub

    End Class

End Namespace
