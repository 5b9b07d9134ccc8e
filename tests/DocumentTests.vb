Imports System.IO
Imports GARDELIN
Imports Newtonsoft.Json
Imports Xunit

''' <summary>Adding documents, and what Resultaten does with the selected one.</summary>
Public Class DocumentTests
    Private ReadOnly Stored As String = Path.Combine(Ui.Folder, "Documenten", "admin")

    Public Sub New()
        Ui.Reset()
    End Sub

    Private Function Record(naam As String) As DocumentData
        Return JsonConvert.DeserializeObject(Of DocumentData)(File.ReadAllText(Path.Combine(Stored, naam, naam & ".json")))
    End Function

    <Fact>
    Public Sub Document_toevoegen_copies_the_pdf_with_its_record_or_says_the_file_is_missing()
        Ui.Company("Acme")
        Dim scan As String = Path.Combine(Ui.Folder, "scan.pdf")
        Ui.Pdf(scan, 1)
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Dim form = Ui.Forms.documentToevoegen
                   form.Show()
                   form.TextBoxX1.Text = Path.Combine(Ui.Folder, "weg.pdf")
                   form.TextBoxX2.Text = "Factuur7"
                   form.TextBoxX3.Text = "Stroom"
                   form.TextBoxX4.Text = "02-02-2022"
                   Ui.Answers.Enqueue({"OK", "energie"})
                   form.ButtonX2.PerformClick()
                   form.ComboBoxEx1.SelectedItem = "Acme"
                   form.ComboBoxEx2.SelectedIndex = 2
                   form.ButtonX4.PerformClick()
                   Assert.Equal({"Tag toevoegen: ", "Kan document niet vinden: Voeg een bestaand document toe in PDF formaat"}, Ui.Shown)
                   form.TextBoxX1.Text = scan
                   form.ButtonX4.PerformClick()
                   Assert.Equal("1 Documenten gevonden", Ui.Forms.Beheer.LabelItem1.Text)
               End Sub)
        Assert.Equal(File.ReadAllBytes(scan), File.ReadAllBytes(Path.Combine(Stored, "Factuur7", "Factuur7.pdf")))
        Dim data = Record("Factuur7")
        Assert.Equal({"Factuur7", "Stroom", "02-02-2022", "energie", "Offertes", "Acme"}, {data.Naam, data.Beschrijving, data.Datum, data.Tags, data.Type, data.Bedrijf})
    End Sub

    <Fact>
    Public Sub Multi_toevoegen_adds_every_pdf_of_the_folder()
        Dim map As String = Path.Combine(Ui.Folder, "Export", "Klant")
        Directory.CreateDirectory(map)
        Ui.Pdf(Path.Combine(map, "a.pdf"), 1)
        Ui.Pdf(Path.Combine(map, "b.pdf"), 1)
        File.WriteAllText(Path.Combine(map, "notities.txt"), "geen pdf")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Dim form = Ui.Forms.multitoevoegen
                   form.Show()
                   form.TextBoxX1.Text = map
                   Ui.Answers.Enqueue({"OK", "scan"})
                   form.ButtonX2.PerformClick()
                   form.ButtonX4.PerformClick()
                   Assert.False(Directory.Exists(Stored), "imported without a type")
                   form.ComboBoxEx2.SelectedIndex = 0
                   form.ButtonX4.PerformClick()
                   Assert.Equal("2 Documenten gevonden", Ui.Forms.Beheer.LabelItem1.Text)
               End Sub)
        Dim data = Record("b")
        Assert.Equal({"b", "Klant", "scan", "Facturen", "01-01-1990"}, {data.Naam, data.Bedrijf, data.Tags, data.Type, data.Datum})
    End Sub

    <Fact>
    Public Sub Aanpassen_saves_the_edit_and_keeps_type_and_company()
        Ui.Company("Acme")
        Ui.Company("Bouw")
        Ui.Document("Contract", "Overeenkomsten", "Bouw", "huur,2020")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem5.RaiseClick()
                   Ui.SelectRow("Contract")
                   Ui.Forms.Resultaten.MetroTileItem7.RaiseClick()
                   Dim form = Ui.Forms.documentToevoegen
                   Assert.Equal(2, form.ListViewEx1.Items.Count)
                   form.TextBoxX3.Text = "Nieuwe huur"
                   form.ButtonX4.PerformClick()
                   Assert.Equal({"Bouw|Overeenkomsten|Contract|Nieuwe huur|01-01-2020|huur,2020"}, Ui.Rows())
               End Sub)
        Assert.Single(Directory.GetDirectories(Stored))
        Assert.Equal({"Nieuwe huur", "Overeenkomsten", "Bouw"}, {Record("Contract").Beschrijving, Record("Contract").Type, Record("Contract").Bedrijf})
    End Sub

    <Fact>
    Public Sub Verwijderen_removes_the_document_after_confirmation()
        Ui.Document("Een", "Facturen", "Acme", "x")
        Ui.Document("Twee", "Facturen", "Acme", "x")
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem5.RaiseClick()
                   Ui.SelectRow("Een")
                   Ui.Answers.Enqueue({"Cancel"})
                   Ui.Forms.Resultaten.MetroTileItem2.RaiseClick()
                   Assert.Equal(2, Ui.Rows().Count)
                   Ui.Forms.Resultaten.MetroTileItem2.RaiseClick()
                   Assert.Equal({"Twee"}, Ui.Names())
                   Assert.Equal("1 Documenten gevonden", Ui.Forms.Beheer.LabelItem1.Text)
               End Sub)
        Assert.Equal({Path.Combine(Stored, "Twee")}, Directory.GetDirectories(Stored))
    End Sub

    <Fact>
    Public Sub Openen_hands_the_pdf_to_the_desktop_viewer_or_says_it_is_gone()
        Dim pdf As String = Ui.Document("Een", "Facturen", "Acme", "x")
        Ui.Document("Weg", "Facturen", "Acme", "x")
        ' A stand-in for xdg-open on the PATH notes the file it is given.
        Dim bin As String = Path.Combine(Ui.Folder, "Export")
        Directory.CreateDirectory(bin)
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & Path.Combine(bin, "geopend") & """" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem5.RaiseClick()
                   Ui.Forms.Resultaten.MetroTileItem1.RaiseClick()
                   Ui.SelectRow("Een")
                   Ui.Forms.Resultaten.MetroTileItem1.RaiseClick()
                   Ui.WaitFor(Function() File.Exists(Path.Combine(bin, "geopend")))
                   Directory.Delete(Path.Combine(Stored, "Weg"), True)
                   Ui.SelectRow("Weg")
                   Ui.Forms.Resultaten.MetroTileItem1.RaiseClick()
               End Sub)
        Assert.Equal(pdf, File.ReadAllText(Path.Combine(bin, "geopend")).Trim())
        Assert.Equal({"Fout bij openen!: Kan dit bestand niet openen er is iets mis gegaan" & Environment.NewLine & "Mogelijk is het bestand verplaatst of verwijderd"}, Ui.Shown)
    End Sub

    <Fact>
    Public Sub Printen_prints_a_page_for_each_page_of_the_pdf()
        Ui.Document("Drie", "Facturen", "Acme", "x", pages:=3)
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem5.RaiseClick()
                   Ui.SelectRow("Drie")
                   Ui.Forms.Resultaten.MetroTileItem5.RaiseClick()
               End Sub)
        Assert.Equal(3, Directory.GetFiles(Path.Combine(Ui.Folder, "Printer"), "Drie-*.png").Length)
    End Sub

    <Fact>
    Public Sub Exportlijst_copies_the_listed_documents_into_the_chosen_folder()
        Ui.Document("Een", "Facturen", "Acme", "x")
        Ui.Document("Twee", "Offertes", "Acme", "x")
        Ui.Document("Drie", "Offertes", "Acme", "x")
        Dim doel As String = Path.Combine(Ui.Folder, "Export")
        Directory.CreateDirectory(doel)
        Ui.Run(Sub()
                   Ui.LogIn("admin", "admin1234")
                   Ui.Forms.Beheer.ButtonItem5.RaiseClick()
                   For Each naam In {"Een", "Twee"}
                       Ui.SelectRow(naam)
                       Ui.Forms.Resultaten.MetroTileItem4.RaiseClick()
                   Next
                   Assert.Equal(2, Ui.Forms.BatchLijst.ListViewEx1.Items.Count)
                   Ui.Forms.BatchLijst.FolderBrowserDialog1.SelectedPath = doel
                   Ui.Forms.BatchLijst.ButtonX1.PerformClick()
               End Sub)
        Assert.Equal({"Een.pdf", "Twee.pdf"}, Directory.GetFiles(doel).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
    End Sub
End Class
