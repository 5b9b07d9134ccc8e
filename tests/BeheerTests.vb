Imports System.IO
Imports GARDELIN
Imports Newtonsoft.Json
Imports Xunit

''' <summary>Log in, Beheer's lists and searches, and closing down.</summary>
Public Class BeheerTests
    Public Sub New()
        Ui.Reset()
    End Sub

    <Fact>
    Public Sub Login_lets_the_shipped_administrator_in_and_refuses_a_wrong_password()
        Ui.Run(Sub()
                   Ui.SubmitLogin("admin", "fout")
                   Assert.Contains("Inloggen mislukt: De gebruikersnaam of het wachtwoord klopt niet", Ui.Shown)
                   Assert.False(Ui.Forms.Beheer.Visible)
                   Ui.LogIn("admin", "admin1234")
                   Assert.False(Ui.Forms.Login.Visible)
                   Assert.Equal("admin", GARDELIN.My.Settings.Gebruiker)
                   Assert.True(GARDELIN.My.Settings.Type)
               End Sub)
    End Sub

    <Fact>
    Public Sub Beheer_lists_the_companies_and_counts_the_documents()
        Ui.Company("Acme")
        Ui.Company("Bouwbedrijf")
        Ui.Document("Factuur1", "Facturen", "Acme", "btw,2020")
        Ui.Document("Offerte1", "Offertes", "Bouwbedrijf", "2020")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Dim beheer = Ui.Forms.Beheer
                   Assert.Equal({"Acme", "Bouwbedrijf"}, beheer.ListViewEx1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(t) t))
                   Assert.Equal(2, beheer.ListViewEx4.Items.Count)
                   Assert.Equal("2 Documenten gevonden", beheer.LabelItem1.Text)
                   ' Loading again, as adding a document does, lists each tag once.
                   beheer.loaddocuments()
                   Assert.Equal({"2020", "btw"}, beheer.ListViewEx2.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(t) t))
               End Sub)
    End Sub

    <Fact>
    Public Sub Combined_search_matches_tags_type_and_company_and_the_clear_buttons_lift_each_filter()
        Ui.Company("Acme")
        Ui.Company("Bouw")
        Ui.Document("A", "Facturen", "Acme", "rood,groen")
        Ui.Document("B", "Offertes", "Bouw", "groen")
        Ui.Document("C", "Facturen", "Bouw", "blauw")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Dim beheer = Ui.Forms.Beheer
                   beheer.SuperTabControl1.SelectedTabIndex = 2
                   Dim pick = Sub(list As ListView, text As String) list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = text).Selected = True
                   pick(beheer.ListViewEx2, "groen")
                   pick(beheer.ListViewEx3, "Facturen")
                   beheer.ButtonX1.PerformClick()
                   Assert.Equal({"Acme|Facturen|A|Omschrijving|01-01-2020|rood,groen"}, Ui.Rows())
                   beheer.ButtonX5.PerformClick()
                   pick(beheer.ListViewEx4, "Bouw")
                   beheer.ButtonX1.PerformClick()
                   Assert.Equal({"C"}, Ui.Names())
                   beheer.ButtonX6.PerformClick()
                   beheer.ButtonX1.PerformClick()
                   Assert.Equal({"B", "C"}, Ui.Names().OrderBy(Function(t) t))
                   beheer.ButtonX7.PerformClick()
                   Assert.Equal(0, beheer.ListViewEx2.SelectedItems.Count + beheer.ListViewEx3.SelectedItems.Count + beheer.ListViewEx4.SelectedItems.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Searches_by_name_date_and_description_show_the_matching_documents()
        Ui.Document("Jaaroverzicht", "Overige", "Acme", "x", "05-03-2019", "Belasting")
        Ui.Document("Garantie", "GarantieBewijzen", "Acme", "x", "10-12-2021", "Wasmachine")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Dim beheer = Ui.Forms.Beheer
                   beheer.SuperTabControl1.SelectedTabIndex = 2
                   beheer.TextBoxX1.Text = "overzicht"
                   beheer.ButtonX2.PerformClick()
                   Assert.Equal({"Jaaroverzicht"}, Ui.Names())
                   beheer.TextBoxX2.Text = "12-2021"
                   beheer.ButtonX3.PerformClick()
                   Assert.Equal({"Garantie"}, Ui.Names())
                   beheer.TextBoxX3.Text = "Belasting"
                   beheer.ButtonX4.PerformClick()
                   Assert.Equal({"Jaaroverzicht"}, Ui.Names())
               End Sub)
    End Sub

    <Fact>
    Public Sub Each_type_tile_shows_the_documents_of_its_type()
        Dim types = {"Facturen", "Specificaties", "Handleidingen", "Offertes", "GarantieBewijzen", "InformatiefDocument", "Overeenkomsten", "Overige"}
        For Each type In types
            Ui.Document("Doc" & type, type, "Acme", "x")
        Next
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Dim beheer = Ui.Forms.Beheer
                   Dim tiles = {beheer.MetroTileItem1, beheer.MetroTileItem2, beheer.MetroTileItem3, beheer.MetroTileItem5,
                                beheer.MetroTileItem7, beheer.MetroTileItem8, beheer.MetroTileItem9, beheer.MetroTileItem4}
                   For i = 0 To 7
                       tiles(i).RaiseClick()
                       Assert.Equal({"Doc" & types(i)}, Ui.Names())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub All_documents_shows_every_document_or_says_there_are_none()
        Ui.Run(Sub()
                   ' Clicked before Load has unpacked and read any documents.
                   Ui.SubmitLogin("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem5.RaiseClick()
                   Assert.Contains("Opdracht mislukt!: Er zijn nog geen documenten om weer tegeven", Ui.Shown)
                   Ui.WaitFor(AddressOf Ui.Loaded)
               End Sub)
        Ui.Document("Een", "Facturen", "Acme", "x")
        Ui.Document("Twee", "Offertes", "Bouw", "y")
        Ui.Run(Sub()
                   Ui.Forms.Beheer.loaddocuments()
                   Ui.Forms.Beheer.ButtonItem5.RaiseClick()
                   Assert.True(Ui.Forms.Resultaten.Visible)
                   Assert.Equal(2, Ui.Rows().Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Double_clicking_a_company_shows_its_documents()
        Ui.Company("Acme")
        Ui.Company("Bouw", icoon:=Nothing)
        Ui.Document("Een", "Facturen", "Acme", "x")
        Ui.Document("Twee", "Offertes", "Bouw", "y")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ListViewEx1.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Bouw").Selected = True
                   Ui.Raise(Ui.Forms.Beheer.ListViewEx1, "OnDoubleClick")
                   Assert.Equal({"Bouw|Offertes|Twee|Omschrijving|01-01-2020|y"}, Ui.Rows())
               End Sub)
    End Sub

    <Fact>
    Public Sub Closing_leaves_only_the_encrypted_archive_and_the_next_start_restores_the_documents()
        Ui.Document("Een", "Facturen", "Acme", "x")
        Ui.Document("Twee", "Offertes", "Acme", "y")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem6.RaiseClick()
               End Sub)
        Ui.WaitForExit()
        Assert.Contains("Let-Op!", Ui.Shown.First())
        Assert.False(Directory.Exists(Path.Combine(Ui.Folder, "Documenten")))
        Using zip = Ionic.Zip.ZipFile.Read(Path.Combine(Ui.Folder, "Documenten.zip"))
            Assert.Equal(4, zip.Entries.Where(Function(e) Not e.IsDirectory).Count())
            Assert.All(zip.Entries.Where(Function(e) Not e.IsDirectory), Sub(e) Assert.Equal(Ionic.Zip.EncryptionAlgorithm.WinZipAes256, e.Encryption))
        End Using
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Assert.Equal("2 Documenten gevonden", Ui.Forms.Beheer.LabelItem1.Text)
               End Sub)
        Assert.False(File.Exists(Path.Combine(Ui.Folder, "Documenten.zip")))
    End Sub

    <Fact>
    Public Sub Favicon_service_gives_a_company_its_icon_once_and_a_site_without_one_the_question_mark()
        Dim site As New Net.HttpListener()
        site.Prefixes.Add("http://127.0.0.1:47811/")
        site.Start()
        site.BeginGetContext(AddressOf ServeIcon, site)
        Dim service = Process.Start("mono", """" & Path.Combine(Ui.Folder, "FaviconService.exe") & """ 47812")
        Try
            ' Waits until the stand-in takes connections.
            Dim until As DateTime = DateTime.Now.AddSeconds(15)
            Do
                Try
                    Using New Net.Sockets.TcpClient("127.0.0.1", 47812)
                    End Using
                    Exit Do
                Catch ex As Net.Sockets.SocketException When DateTime.Now < until
                    Threading.Thread.Sleep(100)
                End Try
            Loop
            GARDELIN.My.Settings("FaviconUrl") = "http://127.0.0.1:47812/?sz=16&domain="
            Ui.Company("Metfavicon", weburl:="127.0.0.1:47811")
            Ui.Company("Zonder", weburl:="127.0.0.1:47813")
            Ui.Run(Sub()
                       Ui.LogIn("admin", "admin1234")
                       Assert.True(Ui.Forms.Beheer.bedrijvenpics.Images.ContainsKey("Metfavicon"))
                       Assert.True(Ui.Forms.Beheer.bedrijvenpics.Images.ContainsKey("Zonder"))
                   End Sub)
            Dim icoon As String = JsonConvert.DeserializeObject(Of Bedrijf)(File.ReadAllText(Path.Combine(Ui.Folder, "bedrijven", "Metfavicon.json"))).Icoon
            Assert.Equal(Path.Combine(Ui.Folder, "resources", "bedrijven", "Metfavicon.ico"), Path.GetFullPath(icoon))
            Assert.Equal(New Size(16, 16), Image.FromFile(Path.GetFullPath(icoon)).Size)
            Assert.Equal({": Whoops bedrijf met naam Zonder.json heeft geen icoontje of webadres ingesteld."}, Ui.Shown)
        Finally
            service.Kill()
            site.Stop()
        End Try
        Ui.Quit()
        Ui.Shown.Clear()
        Ui.Run(Sub() Ui.LogIn("admin", "admin1234"))
        Assert.Single(Ui.Shown)
    End Sub

    Private Shared Sub ServeIcon(result As IAsyncResult)
        Dim site = CType(result.AsyncState, Net.HttpListener)
        If Not site.IsListening Then Return
        Dim context = site.EndGetContext(result)
        Dim icon = File.ReadAllBytes(Path.Combine(Ui.Folder, "blank.ico"))
        context.Response.OutputStream.Write(icon, 0, icon.Length)
        context.Response.Close()
        site.BeginGetContext(AddressOf ServeIcon, site)
    End Sub
End Class
