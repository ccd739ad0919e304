Public Class Form1

    'Le générateur aléatoire de Zoya, créé une seule fois pour le formulaire.
    Private ReadOnly Hasard As New Random()

    'Les réponses possibles de l'algorithme aléatoire.
    Private ReadOnly ReponsesAleatoires As String() = {"Oui.", "Non.", "Peut-être.", "Je ne sais pas."}

    'Zoya lit le message de TextBox1 et écrit sa réponse dans TextBox2.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim message As String = TextBox1.Text.Trim().ToLower()
        If message = "" Then
            TextBox2.Text = "Écris d'abord quelque chose."
        ElseIf message.Contains("bonjour") OrElse message.Contains("salut") Then
            TextBox2.Text = "Bonjour ! Je m'appelle Zoya."
        ElseIf message.Contains("nom") OrElse message.Contains("appelle") Then
            TextBox2.Text = "Je m'appelle Zoya."
        Else
            TextBox2.Text = ReponsesAleatoires(Hasard.Next(ReponsesAleatoires.Length))
        End If
    End Sub

End Class
