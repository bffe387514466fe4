''' <summary>
''' Shows a dialog that closes when its OK button is clicked.
''' </summary>
Public Class about

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Me.Close()
    End Sub
End Class
