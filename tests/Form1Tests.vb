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

End Class
