''' <summary>
''' A form whose only handled action closes it when bntClose is clicked.
''' </summary>
Public Class Updates

    Private Sub bntClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntClose.Click
        Me.Close()
    End Sub
End Class
