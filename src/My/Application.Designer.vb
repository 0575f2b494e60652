Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Archery_Interval_Timer2.Form3
        End Sub

    End Class

End Namespace
