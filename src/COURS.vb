''' <summary>
''' List of the languages taught; its link opens the SECURITE INFORMATIQUE course menu.
''' </summary>
Public Class COURS

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        PAGEPERSONNELLE.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Hide()
        SECURITEINFORMATIQUE.Show()
    End Sub
End Class
