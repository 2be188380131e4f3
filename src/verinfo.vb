''' <summary>
''' Closes itself when the tojiru button is clicked; yotei opens it with verinfo.Show.
''' </summary>
Public Class verinfo

    ''閉じるボタン
    Private Sub tojiru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tojiru.Click
        Me.Close()
    End Sub

End Class
