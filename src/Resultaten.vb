' Form that lists a user's stored documents and acts on the single selected row: open, print,
' delete, edit or add to a batch list. On load it fills BedrijvenPics with company icons keyed by
' JSON file name, so a row shows an icon only when its company text matches that key. reload
' rebuilds every row from each document's own JSON file. Each action reads the document path from
' column 6, which matches the column order reload writes.
Imports DevComponents.DotNetBar
Imports System.IO
Imports PdfiumViewer
Imports Newtonsoft.Json

Public Class Resultaten
    Dim defaultPrinterSetting As System.Drawing.Printing.PrinterSettings = Nothing

    Private Sub Resultaten_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        For Each foundFile As FileInfo In (New DirectoryInfo(Application.StartupPath + "\bedrijven")).GetFiles("*.json", SearchOption.TopDirectoryOnly)
            Dim naam As String = foundFile.Name
            ' Keeps the text before the first dot, so "acme.json" gives "acme" and "a.b.json"
            ' gives "a".
            Dim onlynaam As String = naam.Split(New Char() {"."c})(0)
            Dim bedrijfscontent As String = File.ReadAllText(Application.StartupPath + "\bedrijven\" + naam)
            Dim bedrijfGegevens As Bedrijf = JsonConvert.DeserializeObject(Of Bedrijf)(bedrijfscontent)
            If bedrijfGegevens.Icoon = "" Then
                ' GEEN iCOON
            Else
                ' Backslashes in the stored icon path become the platform separator, so
                ' Windows-style paths also load on Unix.
                BedrijvenPics.Images.Add(onlynaam, Image.FromFile(bedrijfGegevens.Icoon.Replace("\"c, IO.Path.DirectorySeparatorChar)))

            End If
        Next
    End Sub

    Function reload()
        Dim Rijen As List(Of ListViewItem) = New List(Of ListViewItem)
        For Each item As ListViewItem In ListViewEx1.Items
            ' The name column (index 2) is both the folder name and the file name. A missing file
            ' throws here, before the clear, so the list stays as it was.
            Dim BestandsInhoud As String = File.ReadAllText(Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + item.SubItems(2).Text + "\" + item.SubItems(2).Text + ".json")
            Dim bestand As DocumentData = JsonConvert.DeserializeObject(Of DocumentData)(BestandsInhoud)
            Dim ToeTeVoegen As New ListViewItem
            ToeTeVoegen.Text = bestand.Bedrijf
            ToeTeVoegen.SubItems.Add(bestand.Type)
            ToeTeVoegen.SubItems.Add(bestand.Naam)
            ToeTeVoegen.SubItems.Add(bestand.Beschrijving)
            ToeTeVoegen.SubItems.Add(bestand.Datum)
            ToeTeVoegen.SubItems.Add(bestand.Tags)
            ToeTeVoegen.SubItems.Add(bestand.Locatie)
            ' Must equal a key added in Resultaten_Load for an icon to appear.
            ToeTeVoegen.ImageKey = bestand.Bedrijf

            Rijen.Add(ToeTeVoegen)
        Next
        ' New rows are collected first and swapped in afterwards, because Items cannot change
        ' while the For Each above is walking it.
        ListViewEx1.Items.Clear()
        For Each items In Rijen
            ListViewEx1.Items.Add(items)
        Next
        BringToFront()
        Return Nothing
    End Function

    Private Sub MetroTileItem5_Click(sender As Object, e As EventArgs) Handles MetroTileItem5.Click
        'PRINT
        If ListViewEx1.SelectedItems.Count = 1 Then
            ' Column 6 is Locatie, the seventh value added in reload: company, type, name,
            ' description, date, tags, location.
            Dim Bestandspad As String = ListViewEx1.SelectedItems(0).SubItems.Item(6).Text
            'PRINT DOCUMENT
            printfile(Bestandspad)
        Else
            'NIKS ALS HIJ NIX SELECTEERT!
        End If
    End Sub

    Function printfile(file As String)
        ' Prints through PdfiumViewer with no dialog, so only PDF files work. Both objects are
        ' disposed after Print returns.
        Dim pdfDocument As PdfDocument = PdfDocument.Load(file)
        Dim printDocument = pdfDocument.CreatePrintDocument()
        printDocument.Print()
        printDocument.Dispose()
        pdfDocument.Dispose()
        Return Nothing
    End Function

    Private Sub MetroTileItem1_Click(sender As Object, e As EventArgs) Handles MetroTileItem1.Click
        'Openen
        If ListViewEx1.SelectedItems.Count = 1 Then

            Try
                ' A relative stored path is resolved against the current directory.
                Dim pad As String = IO.Path.GetFullPath(ListViewEx1.SelectedItems(0).SubItems.Item(6).Text)
                ' And evaluates both sides. On Unix with a missing file this falls through to
                ' Process.Start(pad), which fails into the Catch.
                If Environment.OSVersion.Platform = PlatformID.Unix And File.Exists(pad) Then
                    ' Mono opent een document niet zelf; xdg-open geeft het aan de viewer van het bureaublad.
                    Process.Start("xdg-open", """" & pad & """")
                Else
                    Process.Start(pad)
                End If
            Catch ex As Exception
                DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
                MessageBoxEx.Show("Kan dit bestand niet openen er is iets mis gegaan" + Environment.NewLine + "Mogelijk is het bestand verplaatst of verwijderd", "Fout bij openen!")
            End Try
        Else
            'NIKS GESELECTEERD
        End If
    End Sub

    Private Sub MetroTileItem4_Click(sender As Object, e As EventArgs) Handles MetroTileItem4.Click
        'Lijst Toevoegen
        Dim item As New ListViewItem
        ' The batch form opens even when nothing is selected.
        BatchLijst.Show()
        If ListViewEx1.SelectedItems.Count = 1 Then
            ' A batch row holds the document name, with the path as its subitem.
            item.Text = ListViewEx1.SelectedItems(0).SubItems.Item(2).Text
            item.SubItems.Add(ListViewEx1.SelectedItems(0).SubItems.Item(6).Text)
            BatchLijst.ListViewEx1.Items.Add(item)
        Else
            'NIKS GESELECTEERD
        End If
    End Sub


    Private Sub MetroTileItem2_Click(sender As Object, e As EventArgs) Handles MetroTileItem2.Click
        'VERWIJDEREN
        If ListViewEx1.SelectedItems.Count = 1 Then
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            Dim Antwoord As DialogResult = MessageBoxEx.Show("Weet u dit zeker het kan niet ongedaan gemaakt worden", "Waarschuwing!", MessageBoxButtons.OKCancel)
            If Antwoord = DialogResult.OK Then
                ' Removes the whole folder that holds the document, not only the file. Any failure
                ' is swallowed silently, and the row then stays.
                Dim pad As String = System.IO.Path.GetDirectoryName(ListViewEx1.SelectedItems(0).SubItems.Item(6).Text)
                Try

                    Directory.Delete(pad, True)
                    ListViewEx1.SelectedItems(0).Remove()
                    ' Refreshes the main document list so it no longer shows the deleted folder.
                    Beheer.loaddocuments()

                Catch
                End Try
            End If
        Else

        End If
    End Sub

    Private Sub MetroTileItem7_Click(sender As Object, e As EventArgs) Handles MetroTileItem7.Click
        Dim GeselecteerdDocument As ListViewItem
        If ListViewEx1.SelectedItems.Count = 1 Then
            GeselecteerdDocument = ListViewEx1.SelectedItems(0)

            Dim Bedrijf As String = GeselecteerdDocument.Text
            Dim DocType As String = GeselecteerdDocument.SubItems(1).Text
            Dim Datum As String = GeselecteerdDocument.SubItems(4).Text
            Dim Beschrijving As String = GeselecteerdDocument.SubItems(3).Text
            Dim Naam As String = GeselecteerdDocument.SubItems(2).Text
            Dim Tags As String = GeselecteerdDocument.SubItems(5).Text
            Dim DocumentPad As String = GeselecteerdDocument.SubItems(6).Text

            ' Fills the add form with the row's values for editing. The path and name fields are
            ' disabled, so these two values stay fixed while the rest can change.
            documentToevoegen.Show()
            documentToevoegen.TextBoxX1.Enabled = False
            documentToevoegen.ButtonX1.Enabled = False
            documentToevoegen.TextBoxX1.Text = DocumentPad
            documentToevoegen.TextBoxX2.Text = Naam
            documentToevoegen.TextBoxX2.Enabled = False
            documentToevoegen.TextBoxX3.Text = Beschrijving
            documentToevoegen.TextBoxX4.Text = Datum
            documentToevoegen.ComboBoxEx1.SelectedItem = Bedrijf
            documentToevoegen.ComboBoxEx2.Text = DocType
            Dim TagLijst As String()
            ' Tags are stored comma-separated. An empty tags string still yields one empty tag
            ' item.
            TagLijst = Tags.Split(","c)
            For Each TagNaam In TagLijst
                documentToevoegen.ListViewEx1.Items.Add(TagNaam)
            Next

        End If
    End Sub

    Private Sub ListViewEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewEx1.SelectedIndexChanged

    End Sub

    Private Sub ListViewEx1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListViewEx1.MouseDoubleClick
        ' A double-click runs the same open logic as the open tile.
        MetroTileItem1.RaiseClick()
    End Sub
End Class
