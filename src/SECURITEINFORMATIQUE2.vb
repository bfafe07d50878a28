''' <summary>
''' Lesson 2 of the SECURITE INFORMATIQUE course menu; its button leads back to the menu.
''' </summary>
Public Class SECURITEINFORMATIQUE2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        SECURITEINFORMATIQUE.Show()
    End Sub
End Class
