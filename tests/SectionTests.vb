Public Class SectionTests

    <Fact>
    Sub PageButtonsOpenTheirSectionWhichLeadsBack()
        Dim page = EnterPage()
        Dim sections = New Dictionary(Of Button, Form) From {
            {page.Button1, Forms.TYPESDECONNEXION},
            {page.Button3, Forms.MISESAJOUR},
            {page.Button4, Forms.COURS},
            {page.Button6, Forms.NAVIGATEURNERON},
            {page.Button10, Forms.REUNIONS}}
        For Each section In sections
            section.Key.PerformClick()
            Assert.True(section.Value.Visible, section.Key.Text)
            Assert.False(page.Visible, section.Key.Text)
            CType(section.Value.Controls("Button1"), Button).PerformClick()
            Assert.False(section.Value.Visible, section.Key.Text)
            Assert.True(page.Visible, section.Key.Text)
        Next
        Assert.Equal("TYPES DE CONNEXION", Forms.TYPESDECONNEXION.Label1.Text)
        Assert.Equal("MISES A JOUR", Forms.MISESAJOUR.Label1.Text)
    End Sub

    <Fact>
    Sub CoursLeadsToEachSecurityLessonAndBack()
        EnterPage().Button4.PerformClick()
        ClickLink(Forms.COURS.LinkLabel1)
        Dim menu = Forms.SECURITEINFORMATIQUE
        Assert.True(menu.Visible)
        Assert.False(Forms.COURS.Visible)
        Dim lessons = New Dictionary(Of LinkLabel, Form) From {
            {menu.LinkLabel1, Forms.SECURITEINFORMATIQUE1},
            {menu.LinkLabel2, Forms.SECURITEINFORMATIQUE2},
            {menu.LinkLabel3, Forms.SECURITEINFORMATIQUE3},
            {menu.LinkLabel4, Forms.SECURITEINFORMATIQUE4},
            {menu.LinkLabel5, Forms.SECURITEINFORMATIQUE5}}
        For Each lesson In lessons
            ClickLink(lesson.Key)
            Assert.True(lesson.Value.Visible, lesson.Key.Text)
            Assert.False(menu.Visible, lesson.Key.Text)
            Assert.Equal(lesson.Key.Text, lesson.Value.Controls("Label1").Text)
            CType(lesson.Value.Controls("Button1"), Button).PerformClick()
            Assert.True(menu.Visible, lesson.Key.Text)
        Next
        menu.Button1.PerformClick()
        Assert.True(Forms.COURS.Visible)
        Assert.False(menu.Visible)
    End Sub

    <Fact>
    Sub BrowserKeepsTheTypedAddressBetweenVisits()
        Dim page = EnterPage()
        page.Button6.PerformClick()
        Dim browser = Forms.NAVIGATEURNERON
        browser.TextBox1.Text = "http://localhost/"
        browser.Button2.PerformClick()
        browser.Button1.PerformClick()
        page.Button6.PerformClick()
        Assert.Same(browser, Forms.NAVIGATEURNERON)
        Assert.True(browser.Visible)
        Assert.Equal("http://localhost/", browser.TextBox1.Text)
    End Sub

    <Fact>
    Sub ReunionsLinkShowsTheMinutesInOrder()
        EnterPage().Button10.PerformClick()
        Dim minutes = Messages(Sub() ClickLink(Forms.REUNIONS.LinkLabel1))
        Assert.Equal(23, minutes.Count)
        Assert.Equal("Réunion du 06/08/2014 19h - 19h30", minutes(0))
        Assert.Equal("I. Programme de Gaston", minutes(2))
        Assert.Equal("III. Partenariat potentiel avec Microsoft", minutes(20))
        Assert.Equal("Fin de la réunion.", minutes(22))
    End Sub
End Class
