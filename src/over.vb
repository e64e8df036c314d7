''' <summary>
''' A sealed form that closes itself when the vbOK button is clicked.
''' </summary>
Public NotInheritable Class over

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbOK.Click
        Me.Close()
    End Sub

End Class
