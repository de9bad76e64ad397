Public Class SoftConfig

    Public Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click

    End Sub

    Private Sub Comb_COM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comb_COM.SelectedIndexChanged
        InitValue(2) = Comb_COM.SelectedItem    '端口，退出时存入 Init.ini
    End Sub
End Class
