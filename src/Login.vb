Imports DevComponents.DotNetBar
Imports Newtonsoft.Json

Public Class Login
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Elke gebruiker heeft een versleuteld bestand met zijn GebruikerData, genoemd naar zijn naam.
        Dim gebruikerpad As String = Application.StartupPath & "\Gebruikers\" & TextBoxX1.Text & ".gebruiker"
        If System.IO.File.Exists(gebruikerpad) Then
            Dim decryptedcontents = ClassLibrary1.EncryptDecrypt.Decrypt(System.IO.File.ReadAllText(gebruikerpad))
            Dim gebruiker As GebruikerData = JsonConvert.DeserializeObject(Of GebruikerData)(decryptedcontents)
            If gebruiker.Password = TextBoxX2.Text Then
                My.Settings.Gebruiker = gebruiker.Naam
                My.Settings.Type = (gebruiker.Type = "Administrator")
                TextBoxX2.Text = ""
                Me.Hide()
                Beheer.Show()
                Return
            End If
        End If
        MessageBoxEx.EnableGlass = False
        MessageBoxEx.Show("De gebruikersnaam of het wachtwoord klopt niet", "Inloggen mislukt")
    End Sub
End Class
