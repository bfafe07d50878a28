''' <summary>
''' Section opened by the MISES A JOUR button of the personal page; its button leads back to it.
''' </summary>
Public Class MISESAJOUR

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        PAGEPERSONNELLE.Show()
    End Sub
End Class
