Imports System.IO
Imports DevComponents.DotNetBar
Imports Newtonsoft.Json

Public Class UserManager
    Private Sub UserManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        laadgebruikers()
    End Sub

    Function laadgebruikers()
        ListViewEx1.Items.Clear()
        For Each gebruikerfile As FileInfo In New DirectoryInfo(Application.StartupPath + "\Gebruikers").GetFiles("*.gebruiker")
            ListViewEx1.Items.Add(Path.GetFileNameWithoutExtension(gebruikerfile.Name))
        Next
        Return Nothing
    End Function

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        If TextBoxX1.Text.Length > 0 Then
            Dim gebruikerpad As String = Application.StartupPath + "\Gebruikers\" + TextBoxX1.Text + ".gebruiker"
            MessageBoxEx.EnableGlass = False
            If File.Exists(gebruikerpad) Then
                MessageBoxEx.Show("Er bestaat al een gebruiker met deze naam", "Gebruiker bestaat al")
            ElseIf TextBoxX2.Text.Length > 7 Then
                ' Zelfde vorm als Wachtwoord Herstellen schrijft: GebruikerData als JSON, versleuteld.
                Dim gebruiker As New GebruikerData
                gebruiker.Naam = TextBoxX1.Text
                gebruiker.Password = TextBoxX2.Text
                gebruiker.CreateDate = DateTime.Now.ToString("dd-MM-yyyy")
                gebruiker.Type = If(CheckBox1.Checked, "Administrator", "Gebruiker")
                Dim serialisedentry As String = JsonConvert.SerializeObject(gebruiker)
                File.WriteAllText(gebruikerpad, ClassLibrary1.EncryptDecrypt.Encrypt(serialisedentry))
                TextBoxX1.Text = ""
                TextBoxX2.Text = ""
                laadgebruikers()
            Else
                MessageBoxEx.Show("Het wachtwoord moet minstens 8 tekens bevatten", "Te weinig tekens")
            End If
        End If
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        If ListViewEx1.SelectedItems.Count > 0 Then
            File.Delete(Application.StartupPath + "\Gebruikers\" + ListViewEx1.SelectedItems(0).Text + ".gebruiker")
            laadgebruikers()
        End If
    End Sub
End Class
