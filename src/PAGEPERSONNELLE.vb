''' <summary>
''' Acts as a hub form in which some buttons hide it and open another form, and every other handler
''' shows a fixed French message in a modal box. No fields or shared state exist, so each handler
''' stands alone and the order of clicks never matters. Navigation uses Hide rather than Close, so
''' this form keeps its controls as they were and can be shown again later. Only the Button handlers
''' and GroupBox2.Enter carry a Handles clause; the Label, LinkLabel and PictureBox handlers are
''' attached to no event by this class.
''' </summary>
Public Class PAGEPERSONNELLE

    ''' <summary>
    ''' Button1 is one of five navigation buttons (1, 3, 4, 6 and 10), and all of them follow the
    ''' same two steps: hide this form, then show the target.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hide comes first so that both windows are never visible at once; Hide only makes the
        ' form invisible, so this instance survives for a later return.
        Me.Hide()
        ' The target is called through its type name, as with every navigation target here; no new
        ' instance is built in this class.
        TYPESDECONNEXION.Show()
    End Sub

    ''' <summary>
    ''' Button2 and Button5 lead to no form: they only report maintenance and leave this form
    ''' visible.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MessageBox.Show("Page en maintenance")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        MISESAJOUR.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
        COURS.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MessageBox.Show("Page en maintenance")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Hide()
        NAVIGATEURNERON.Show()
    End Sub

    ''' <summary>
    ''' Empty and bound to no event, so it has no effect.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Without a Handles clause this runs only if attached to a LinkClicked event; the same holds
    ''' for every LinkLabel handler below, whatever its numeric suffix.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Envie d'apprendre le C++ ? Veuillez vous en référer à Bastien pour l'inscription.")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Le premier cours de Java commencera lundi 23 juin à 13 heures. Soyez présents si vous êtes inscrits. Le résumé sera disponible dans notre application.")
    End Sub

    ''' <summary>
    ''' The reply is a constant string, so it is the same for every user and reads no record.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MessageBox.Show("Vous n'avez pas d'avertissement formel, continuez ainsi !")
    End Sub

    ''' <summary>
    ''' Wired to GroupBox2.Enter, so it runs whenever focus moves into the group box, but its body
    ''' is empty, so nothing changes.
    ''' </summary>
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' The suffixes _1 to _5 only keep the method names distinct; several handlers share a label
    ''' name, and which one a click reaches depends solely on how it is attached.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Les inscriptions aux cours sont closes, vous ne pouvez plus vous inscrire à aucun d'entre eux avant une deuxieme seccion mais vous pouvez vous désinscrire d'un cours à tout moment.")
    End Sub

    Private Sub LinkLabel1_LinkClicked_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Cette fois ci, Free Community ne participe pas malgré qu'il soit champion en titre. Les participants seront donc nous, Hackthis et Langochat, un serveur IRC assez vaste.")
    End Sub

    ''' <summary>
    ''' The ten boxes are modal and shown one after another, so each appears only after the previous
    ''' one is closed, and the user must dismiss all ten. The ranking counts down from 10th place to
    ''' 1st.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The amounts in the ten messages add up as 7 × 10.000 + 20.000 + 40.000 + 80.000 =
        ' 210.000 €; changing one prize means editing its string by hand, since nothing is
        ' computed.
        MessageBox.Show("En 10ème position, JUVIGNAC ! QUI ENTRE DANS LE TOP 10 ! (Gain de 10.000 €)")
        MessageBox.Show("En 9ème position, NIMES ! QUI ENTRE DANS LE TOP 10 !(Gain de 10.000 €)")
        MessageBox.Show("En 8ème position, POITIERS ! QUI CHUTE DE LA 6EME PLACE ! (Gain de 10.000€)")
        MessageBox.Show("En 7ème position, STRASBOURG ! QUI CHUTE DE LA 1ere PLACE ! (Gain de 10.000€)")
        MessageBox.Show("En 6ème position, MARSEILLE ! QUI CHUTE DE LA 3ème PLACE ! (Gain de 10.000€)")
        MessageBox.Show("En 5ème position, VAILHAUQUES ! QUI CHUTE DE LA 4ème PLACE ! (Gain de 10.000€)")
        MessageBox.Show("En 4ème position, CARCASSONNE ! QUI GRIMPE DE LA 7EME PLACE ! (Gain de 10.000€)")
        MessageBox.Show("En 3ème position, LYON ! QUI ENTRE DANS LE TOP 10 ! QUELLE ENTREE SPECTACULAIRE ! ELLE N'ETAIT QU'A LA 117ème PLACE ! (Gain de 20.000€)")
        MessageBox.Show("En 2ème position, GRABELS ! QUI GRIMPE DE LA 8ème PLACE ! GOOD GAME GRABELS ! (Gain de 40.000€)")
        MessageBox.Show("En 1ère position, PALAVAS ! QUI GRIMPE DE LA 2ème PLACE ! ELLE EST DONC CHAMPIONNE POUR LA SEPTIEME FOIS, ELARGISSANT ENCORE PLUS LE RECCORD DEVANT MARSEILLE QUI N'A GAGNE QUE TROIS FOIS ! (Gain de 80.000€)")

    End Sub

    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Varnel, ancien directeur d'FenleRa (2013-2014) revient chez FenleRa pour animer le mois concours pendant les vacances (bien méritées) de l'administration !")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Un nouveau concours est apparu pour le mois FenleRa, inédit cette fois, un tournoi PVP sur Forteresse (un jeu Extinction) serez vous dans les trois premiers pour bénéficier de la récompense ? Tous les détails dans la rubrique CONCOURS de l'appli !")
    End Sub

    Private Sub LinkLabel2_LinkClicked_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Noelshack, l'hébergeur d'images qu'FenleRa avait acheté à Jeuxvideo.com été racheté par ce dernier, Noelshack n'appartient donc plus à FenleRa.")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Un partenariat a été signé avec Jeuxvideo.com et Noelshack.")
    End Sub

    ''' <summary>
    ''' Button8 and Button9 each show a whole list as one literal, so adding or removing an entry
    ''' means editing the string itself.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MessageBox.Show("Extinction et IRC.")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        MessageBox.Show("Jeuxvideo.com, Noelshack, Numéricable, Free, SFR, Société Hackthis, Motion Twin, Mojang, Blizzard Entertainment, Ankama Games, Rare, Midi-libre, Le Figaro, Valve, Microsoft et IO Interactive.")
    End Sub

    ''' <summary>
    ''' Button10 is the last of the five navigation buttons and uses the same hide-then-show order
    ''' as Button1.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Hide()
        REUNIONS.Show()
    End Sub

    ''' <summary>
    ''' This is the first of three tournament messages: round one, round two, then the final result.
    ''' The field narrows from 8 players to 4 winners, then to 2 finalists plus a placement match.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_3(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Le premier tour du tournoi PVP sur Forteresse est terminé. Voici les résultats : Mira12 a battu Tarvik, Quillon a battu Hugo, Pemba a battu Elouan et Fenrox a battu Bastien. Les duels du deuxième tour sont les suivants : Mira12 contre Quillon et Pemba contre Fenrox.")
    End Sub

    ''' <summary>
    ''' None of the three tournament handlers checks which stage has been reached; each one shows
    ''' its own text whenever it is invoked.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Le deuxième tour du tournoi PVP sur Forteresse est terminé. Voici les résultats : Mira12 a battu Quillon et Fenrox a battu Pemba. Le match de classement opposera Quillon à Pemba, le vainqueur recevra 5 euros de réduction sur NERON. Le troisième tour opposera Mira12 à Fenrox, le vainqueur gagnera 15 euros de réductions sur NERON et le perdant recevra 10 euros de réduction sur NERON.")
    End Sub

    ''' <summary>
    ''' The final prizes of 15, 10 and 5 euros match the amounts announced for round two. They are
    ''' repeated as separate literals, so a change has to be made in both places.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked_3(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Le tournoi PVP Forteresse est finalement terminé. Voici les résultats : le vainqueur est Mira12 qui gagne 15 euros de réduction NERON. Le deuxième est Fenrox qui gagne 10 euros de réduction NERON. Le troisième est Pemba qui gagne 5 euros de réduction NERON. Le quatrième est Quillon, qui malgré sa bonne place au classement, ne gagne rien. Remerciments aux quatres autres participants qui ne sont malheureusement pas aller très loin : Tarvik, Hugo, Elouan et Bastien.")
    End Sub

    ''' <summary>
    ''' This only points the reader to another section of the application and opens nothing itself.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Serez-vous le premier à trouver le code caché ? Tous les détails sur la rubrique CONCOURS !")
    End Sub

    Private Sub LinkLabel1_LinkClicked_4(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Les cours reprendront en septembre, cela permettra aux admins d'avancer dans leur travail.")
    End Sub

    Private Sub LinkLabel1_LinkClicked_5(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("L'onglet MISSIONS de l'appli est au point, il est ouvert à tous. C'est ici que vous pouvez suivre vos missions.")
    End Sub

    ''' <summary>
    ''' The command in the text is only displayed; this handler records no vote.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked_4(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Pour ou contre les cours de BATCH ? Votez dès maintenant sur NERON avec la commande --VOTE-SOLTERIO--")
    End Sub

    ''' <summary>
    ''' The vote and its outcome live in separate handlers with no link between them, so both can be
    ''' shown in either order.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked_5(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Le vote étant fortement majoritaire, une session de batch sera enseignée par Quillon et commencera en septembre.")
    End Sub

    ''' <summary>
    ''' Button11 shows a fixed reply and queries nothing.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        MessageBox.Show("Aucun livre des perles publié.")
    End Sub

    ''' <summary>
    ''' The date and time are part of the literal, not a formatted DateTime, so no culture setting
    ''' changes how they appear.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MessageBox.Show("Le partenariat avec Microsoft a été signé à Nice le 22/08/2014 à 20 heures 21")
    End Sub
End Class
