Public Class PageTests

    <Fact>
    Sub IndexButtonEntersTheMemberPage()
        Dim page = EnterPage()
        Assert.True(page.Visible)
        Assert.False(Forms.INDEX.Visible)
        Assert.Equal("Bonjour Bastien !", page.Label1.Text)
        Assert.Equal("Votre maître de parrainage est Kilo77 !", page.Label2.Text)
        Assert.StartsWith("<Gaspard> Inscriptions", page.Label3.Text)
    End Sub

    <Fact>
    Sub NoticeButtonsShowTheirMessageAndLeaveThePageOpen()
        Dim page = EnterPage()
        Dim notices = New Dictionary(Of Button, String) From {
            {page.Button2, "Page en maintenance"},
            {page.Button5, "Page en maintenance"},
            {page.Button7, "Vous n'avez pas d'avertissement formel, continuez ainsi !"},
            {page.Button8, "Extinction et IRC."},
            {page.Button9, "Jeuxvideo.com, Noelshack, Numéricable, Free, SFR, Société Hackthis, Motion Twin, Mojang, Blizzard Entertainment, Ankama Games, Rare, Midi-libre, Le Figaro, Valve, Microsoft et IO Interactive."},
            {page.Button11, "Aucun livre des perles publié."}}
        For Each notice In notices
            Assert.Equal({notice.Value}, Messages(AddressOf notice.Key.PerformClick))
            Assert.True(page.Visible, notice.Key.Text)
        Next
    End Sub
End Class
