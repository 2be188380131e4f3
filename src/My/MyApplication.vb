' Blocks a second copy of the scheduler: when another launch is attempted, the running instance
' shows a duplicate-launch warning.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            MessageBox.Show("スケジュール管理はすでに起動されてます。", "二重起動禁止", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Sub

    End Class

End Namespace
