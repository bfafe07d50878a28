''' <summary>
''' Menu form for the security course: Button1 returns to COURS, and each LinkLabelN opens the
''' matching SECURITEINFORMATIQUEN form, from 1 to 5. Every handler hides this form before showing
''' the target, so a single screen is visible and this instance stays alive for reuse.
''' </summary>
Public Class SECURITEINFORMATIQUE

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        COURS.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hide comes first so the two forms never overlap on screen; the four handlers below
        ' repeat this order.
        Me.Hide()
        SECURITEINFORMATIQUE1.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Me.Hide()
        SECURITEINFORMATIQUE2.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Me.Hide()
        SECURITEINFORMATIQUE3.Show()
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Me.Hide()
        SECURITEINFORMATIQUE4.Show()
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Me.Hide()
        SECURITEINFORMATIQUE5.Show()
    End Sub
End Class
