Public Class frmVideo

    Private Sub frmVideo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caller sets lblPeula and Variables.VideoNativ before ShowDialog; the guide page
        ' is shown from that address.
        Me.Text = lblPeula.Text
        wbrVideo.Navigate(Variables.VideoNativ)
    End Sub

End Class
