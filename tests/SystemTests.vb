Imports System.IO
Imports GARDELIN
Imports Newtonsoft.Json
Imports Xunit

''' <summary>Passwords, users and companies.</summary>
Public Class SystemTests
    Public Sub New()
        Ui.Reset()
    End Sub

    ''' <summary>Starts the program afresh and tries to log in; True when Beheer opens.</summary>
    Private Shared Function CanLogIn(naam As String, wachtwoord As String) As Boolean
        Dim ok As Boolean
        Ui.Quit()
        Ui.Run(Sub()
                   Ui.SubmitLogin(naam, wachtwoord)
                   ok = Ui.Forms.Beheer.Visible
               End Sub)
        Return ok
    End Function

    <Fact>
    Public Sub Wachtwoord_herstellen_needs_eight_characters_and_changes_the_next_login()
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Answers.Enqueue({"OK", "kort"})
                   Ui.Forms.Beheer.ButtonItem9.RaiseClick()
                   Ui.Answers.Enqueue({"OK", "nieuwwachtwoord"})
                   Ui.Forms.Beheer.ButtonItem9.RaiseClick()
               End Sub)
        Assert.Equal({"Wachtwoord veranderen: ", "Te weinig tekens: Uw wachtwoord moet minstens 8 tekens bevatten",
                      "Wachtwoord veranderen: ", "Klaar!: Uw wachtwoord is aangepast"}, Ui.Shown)
        Assert.False(CanLogIn("admin", "admin1234"))
        Assert.True(CanLogIn("admin", "nieuwwachtwoord"))
    End Sub

    <Fact>
    Public Sub Gebruiker_beheer_is_refused_to_a_user_who_is_not_an_administrator()
        Ui.User("piet", "pietpiet1", "Gebruiker")
        Ui.Run(Sub()
                   Ui.LogIn("piet", "pietpiet1")
                   Ui.Forms.Beheer.ButtonItem10.RaiseClick()
                   Assert.Equal({"Geen permissie: U bent niet gemachtigd om dit te doen"}, Ui.Shown)
                   Assert.False(Ui.Forms.Beheer.ButtonItem10.Enabled)
                   Assert.False(Application.OpenForms.OfType(Of UserManager)().Any())
               End Sub)
    End Sub

    <Fact>
    Public Sub User_manager_adds_a_user_who_can_log_in_and_removes_one_who_then_cannot()
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem10.RaiseClick()
                   Dim form = Ui.Forms.UserManager
                   Assert.Equal({"admin"}, form.ListViewEx1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                   form.TextBoxX1.Text = "jan"
                   form.TextBoxX2.Text = "kort"
                   form.ButtonX1.PerformClick()
                   form.TextBoxX1.Text = "admin"
                   form.TextBoxX2.Text = "langgenoeg"
                   form.ButtonX1.PerformClick()
                   form.TextBoxX1.Text = "jan"
                   form.TextBoxX2.Text = "janjanjan"
                   form.ButtonX1.PerformClick()
                   Assert.Equal(2, form.ListViewEx1.Items.Count)
               End Sub)
        Assert.Equal({"Te weinig tekens: Het wachtwoord moet minstens 8 tekens bevatten", "Gebruiker bestaat al: Er bestaat al een gebruiker met deze naam"}, Ui.Shown)
        Dim jan = JsonConvert.DeserializeObject(Of GebruikerData)(ClassLibrary1.EncryptDecrypt.Decrypt(File.ReadAllText(Path.Combine(Ui.Folder, "Gebruikers", "jan.gebruiker"))))
        Assert.Equal({"jan", "janjanjan", "Gebruiker", DateTime.Now.ToString("dd-MM-yyyy")}, {jan.Naam, jan.Password, jan.Type, jan.CreateDate})
        Assert.True(CanLogIn("jan", "janjanjan"))
        Assert.False(GARDELIN.My.Settings.Type)
        Ui.Quit()
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem10.RaiseClick()
                   Ui.Forms.UserManager.ListViewEx1.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "jan").Selected = True
                   Ui.Forms.UserManager.ButtonX2.PerformClick()
               End Sub)
        Assert.False(CanLogIn("jan", "janjanjan"))
    End Sub

    <Fact>
    Public Sub Bedrijf_toevoegen_saves_the_company_and_shows_its_icon_in_every_list()
        Ui.Document("Een", "Facturen", "Nieuw", "x")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Dim form = Ui.Forms.BedrijfToevoegen
                   form.Show()
                   form.ButtonX2.PerformClick()
                   Assert.Empty(Directory.GetFiles(Path.Combine(Ui.Folder, "bedrijven")))
                   form.TextBoxX1.Text = "Nieuw"
                   form.TextBoxX2.Text = Path.Combine(Ui.Folder, "blank.ico")
                   form.TextBoxX3.Text = "nieuw.example"
                   form.TextBoxX4.Text = "010-1234567"
                   form.TextBoxX5.Text = "info@nieuw.example"
                   form.ButtonX2.PerformClick()
                   Dim beheer = Ui.Forms.Beheer
                   Assert.Equal("Nieuw", beheer.ListViewEx4.Items(0).ImageKey)
                   Assert.True(beheer.bedrijvenpics.Images.ContainsKey("Nieuw"))
                   beheer.ButtonItem5.RaiseClick()
                   Assert.True(Ui.Forms.Resultaten.BedrijvenPics.Images.ContainsKey(Ui.Forms.Resultaten.ListViewEx1.Items(0).ImageKey))
               End Sub)
        Dim bedrijf = JsonConvert.DeserializeObject(Of Bedrijf)(File.ReadAllText(Path.Combine(Ui.Folder, "bedrijven", "Nieuw.json")))
        Assert.Equal({"Nieuw", Path.Combine(Ui.Folder, "blank.ico"), "nieuw.example", "010-1234567", "info@nieuw.example"},
                     {bedrijf.Naam, bedrijf.Icoon, bedrijf.BedrijfContact.Weburl, bedrijf.BedrijfContact.Telefoon, bedrijf.BedrijfContact.Email})
    End Sub
End Class
