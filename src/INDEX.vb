''' <summary>
''' Main form of the application: its button leads the member to the personal page.
''' </summary>
Public Class INDEX

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        PAGEPERSONNELLE.Show()
    End Sub
End Class
