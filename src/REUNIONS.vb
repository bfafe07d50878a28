''' <summary>
''' Displays meeting minutes and offers a way back to the personal page form. Button1 hides this
''' form and shows the PAGEPERSONNELLE default instance, so only one of the two is visible at a
''' time. LinkLabel1 plays the minutes back as a chain of modal message boxes. Each box must be
''' dismissed before the next appears, so the reading order is exactly the order of the calls.
''' </summary>
Public Class REUNIONS

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding rather than closing keeps this default instance alive, so showing it again later
        ' reuses the same form.
        Me.Hide()
        PAGEPERSONNELLE.Show()
    End Sub

    ''' <summary>
    ''' Every MessageBox.Show here blocks until the user closes it, so the minutes appear one dialog
    ''' at a time in source order and the user cannot skip ahead; moving or deleting a call reorders
    ''' or drops that passage.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MessageBox.Show("Réunion du 06/08/2014 19h - 19h30")
        MessageBox.Show("OBJET : Programme de Gaston + idées reçues + Partenariat potentiel avec Microsoft")
        ' Section headings get their own dialog, as the later headings for the second and third
        ' parts do, so each part opens on a separate box.
        MessageBox.Show("I. Programme de Gaston")
        MessageBox.Show("Le programme de Gaston comporte deux directives. La première : une modération plus laxiste.")
        MessageBox.Show("Gaston définit sa directive comme la non-hausse des règles et sanctions afin de garder sur SOLTERIO une bonne ambiance.")
        MessageBox.Show("La directive est aussitôt validée par Corbeau.")
        MessageBox.Show("La deuxième directive : une augmentation des prix à gagner pour les concours. Gaston s'explique : soit les prix sont augmentés soit plus de personnes peuvent en bénéficier.")
        MessageBox.Show("Corbeau met aussitôt la directive en suspens. Elle sera réfléchie par les administrateurs et une décision sera prise à la prochaine réunion.")
        MessageBox.Show("II. Idées reçues")
        MessageBox.Show("SOLTERIO a en tout trois idées reçues. La première : Ajouter des cours d'HTML/CSS")
        MessageBox.Show("Lucien intervient en remettant en doute l'utilité de ce cours car il enseigne déjà le python qui est bien plus performent et dans le même registre.")
        MessageBox.Show("Corbeau souligne le fait que chaque admins ne peut pas enseigner plus d'une matière et que faire appel aux membres pour enseigner une matière comme celle là est inutile et difficile à mettre en place.")
        MessageBox.Show("L'idée reçue est rejetée par Corbeau, mais il ne la bannie pas, elle pourra être proposée à nouveau à une date ultérieure.")
        MessageBox.Show("Deuxième idée reçue : Ajouter des cours de BATCHS")
        MessageBox.Show("Corbeau intervient en signalant le fait que les cours de sécurité informatiques exploitaient les bases du langage BATCH.")
        MessageBox.Show("Pixelor intervient pour dire qu'il était disponible pour donner des cours de batch approfondis.")
        MessageBox.Show("Corbeau tranche sur le fait que l'idée serait votée par les membres et que l'idée sera adoptée si le vote est majoritaire d'au moins trois voies. Les admins ne pourront pas voter. Le vote du modérateur compte pour 3 et celui de l'adjoint compte pour 2.")
        MessageBox.Show("Troisième idée reçue : Ajouter un modérateur.")
        MessageBox.Show("Marcel intervient en affirmant qu'il est contre l'idée car un modérateur était suffisant.")
        MessageBox.Show("L'idée reçue est rejetée par Corbeau, mais il ne la bannie pas, elle pourra être proposée à nouveau à une date ultérieure.")
        MessageBox.Show("III. Partenariat potentiel avec Microsoft")
        MessageBox.Show("Après de nombreuses discussions, le partenariat sera bel et bien signé avec Microsoft d'ici deux semaines mais les trois récompenses manquantes ne seront pas données. 1 mois de NERON gratuit sera offert ainsi que le jeu le piège de Fantômas à ceux qui n'ont pas pu bénéficier de la récompense.")
        ' Closing box; once it is dismissed the handler returns and this form accepts input again.
        MessageBox.Show("Fin de la réunion.")
    End Sub
End Class
