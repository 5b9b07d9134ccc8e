Imports System.IO
Imports DevComponents.DotNetBar
Imports Newtonsoft.Json

Public Class BedrijfToevoegen
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBoxX2.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' Zonder naam wordt niets opgeslagen. De naam is ook de bestandsnaam die laadbedrijven leest.
        If TextBoxX1.Text.Length > 0 Then
            Dim bedrijf As New Bedrijf
            bedrijf.Naam = TextBoxX1.Text
            bedrijf.Icoon = TextBoxX2.Text
            bedrijf.BedrijfContact = New BedrijfContact
            bedrijf.BedrijfContact.Weburl = TextBoxX3.Text
            bedrijf.BedrijfContact.Telefoon = TextBoxX4.Text
            bedrijf.BedrijfContact.Email = TextBoxX5.Text
            File.WriteAllText(Application.StartupPath + "\bedrijven\" + bedrijf.Naam + ".json", JsonConvert.SerializeObject(bedrijf, Formatting.Indented))
            Beheer.laadbedrijven() 'bedrijven lijsten herladen
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Bedrijf toegevoegd!", "Helemaal klaar!")
            Me.Close()
        End If
    End Sub
End Class
