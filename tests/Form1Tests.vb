Public Class Form1Tests

    'Démarrage : Form1 s'ouvre avec les images chargées depuis ses ressources.
    <Fact>
    Public Sub Form1SOuvreAvecSesImages()
        Using fenetre As New Intelligence_Artificielle_2._0.Form1()
            fenetre.Show()
            Assert.Equal("Zoya", fenetre.Text)
            Assert.NotNull(fenetre.BackgroundImage)
            Assert.NotNull(CType(fenetre.Controls("PictureBox1"), PictureBox).Image)
            Assert.NotNull(fenetre.Controls("Button1").BackgroundImage)
        End Using
    End Sub

    'Écrit le message dans TextBox1, clique sur Button1 et lit la réponse dans TextBox2.
    Private Shared Function Demander(message As String) As String
        Using fenetre As New Intelligence_Artificielle_2._0.Form1()
            fenetre.Show()
            fenetre.Controls("TextBox1").Text = message
            CType(fenetre.Controls("Button1"), Button).PerformClick()
            Return fenetre.Controls("TextBox2").Text
        End Using
    End Function

    'Règles fixes : message vide, salutation (prioritaire sur le nom), question sur le nom.
    <Theory>
    <InlineData("   ", "Écris d'abord quelque chose.")>
    <InlineData(" SALUT, quel est ton nom ?", "Bonjour ! Je m'appelle Zoya.")>
    <InlineData("Comment tu t'appelles ?", "Je m'appelle Zoya.")>
    Public Sub ZoyaRepondSelonLesRegles(message As String, reponse As String)
        Assert.Equal(reponse, Demander(message))
    End Sub

    'Algorithme aléatoire : la réponse est l'une des réponses prévues.
    <Fact>
    Public Sub ZoyaRepondAuHasardSinon()
        Assert.Contains(Demander("Il fait beau ?"), {"Oui.", "Non.", "Peut-être.", "Je ne sais pas."})
    End Sub

End Class
