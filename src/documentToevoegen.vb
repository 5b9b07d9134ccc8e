' Registers a PDF as a document for the current user. On load, the form fills the company list
' from the file names in the bedrijven folder. Tags are gathered in a list view through the add
' and remove buttons. Saving writes a JSON record of the form fields beside the PDF, in a folder
' named after the document name. If a PDF with that name already exists, only the JSON is
' rewritten; otherwise the chosen file is copied in first. Either way, Beheer.loaddocuments
' refreshes the document list before the form closes.
Imports System.IO
Imports DevComponents.DotNetBar
Imports Newtonsoft.Json
Public Class documentToevoegen
    Private Sub documentToevoegen_load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Companies come only from the file names in this folder; no file content is read.
        Dim dirpath As DirectoryInfo = New DirectoryInfo(Application.StartupPath + "\bedrijven")
        Dim listingbedrijven() As FileInfo
        listingbedrijven = dirpath.GetFiles
        TextBoxX1.Text = ""
        TextBoxX2.Text = ""
        TextBoxX3.Text = ""
        TextBoxX4.Text = ""
        ComboBoxEx1.Items.Clear()
        For Each bedrijffile As FileInfo In listingbedrijven
            ' Keeps the text before the first dot, so "acme.nl.json" becomes "acme". Two files
            ' sharing that prefix give duplicate entries.
            Dim bedrijfnaam As String = bedrijffile.Name.Split("."c)(0)
            ComboBoxEx1.Items.Add(bedrijfnaam)
        Next
        ListViewEx1.Items.Clear()
        ' Preselects the first type so the save handler can read ComboBoxEx2.SelectedItem. An
        ' empty list would throw here.
        ComboBoxEx2.SelectedIndex = 0
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim antwoord As String = InputBox("Vul een tag in", "Tag toevoegen")
        ' A cancelled InputBox returns an empty string, so cancelling adds nothing. Repeated tags
        ' are not filtered out.
        If antwoord.Length > 0 Then
            ListViewEx1.Items.Add(antwoord)
        End If
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        If ListViewEx1.SelectedItems.Count > 0 Then
            ' Only the first selected tag is removed, even when several are selected.
            ListViewEx1.Items.Remove(ListViewEx1.SelectedItems(0))
        End If
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ' All four text boxes, at least one tag and a company are required; otherwise the click
        ' does nothing and shows no message.
        If TextBoxX1.Text.Length > 0 And TextBoxX2.Text.Length > 0 And TextBoxX3.Text.Length > 0 And TextBoxX4.Text.Length > 0 And ListViewEx1.Items.Count > 0 And ComboBoxEx1.SelectedItem IsNot Nothing Then
            Dim bronpad As String = TextBoxX1.Text
            ' The existence of the target PDF picks the branch. For an existing name, the metadata
            ' is overwritten and TextBoxX1 is neither checked nor copied, so the stored PDF stays
            ' as it was.
            If File.Exists(Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + TextBoxX2.Text + "\" + TextBoxX2.Text + ".pdf") Then
                Dim documentdata As DocumentData = New DocumentData
                documentdata.Locatie = Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + TextBoxX2.Text + "\" + TextBoxX2.Text + ".pdf"
                documentdata.Naam = TextBoxX2.Text
                documentdata.Datum = TextBoxX4.Text
                documentdata.Beschrijving = TextBoxX3.Text
                documentdata.Bedrijf = ComboBoxEx1.SelectedItem.ToString
                ' Tags are joined with commas in list order, so tags "a" and "b" are stored as
                ' "a,b".
                Dim tagsstring As String = ""
                For Each tags As ListViewItem In ListViewEx1.Items
                    If tagsstring.Length < 1 Then
                        tagsstring = tags.Text
                    Else
                        tagsstring += "," + tags.Text

                    End If
                Next
                documentdata.Tags = tagsstring
                ' Relies on the type selected at load; SelectedItem is not checked for Nothing.
                documentdata.Type = ComboBoxEx2.SelectedItem.ToString
                Dim jsonstring As String = JsonConvert.SerializeObject(documentdata)
                ' The JSON file takes the same folder and base name as the PDF, so a document is
                ' identified by that shared name.
                File.WriteAllText(Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + TextBoxX2.Text + "\" + TextBoxX2.Text + ".json", jsonstring) 'documentdata wegschrijven
                Beheer.loaddocuments() 'document lijst herladen
                MessageBoxEx.Show("Document toegevoegt!", "Helemaal klaar!")
                Resultaten.Show()
                ' Only the overwrite branch opens and reloads Resultaten; the copy branch just
                ' reloads Beheer.
                Resultaten.reload() 'resultaten lijst herladen
                Me.Close()
            Else
                If File.Exists(bronpad) Then

                    ' The target folder and the copy are both named after TextBoxX2, the key that
                    ' reload and Aanpassen look up. So "C:\scan\a.pdf" named "x" becomes
                    ' ...\Documenten\<user>\x\x.pdf. File.Copy fails if this folder is missing.
                    My.Computer.FileSystem.CreateDirectory(Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + TextBoxX2.Text)
                    Try
                        ' Overwrite is True, so an existing file at the target is replaced. Any
                        ' failure in the copy or the JSON write lands in the catch, which reports
                        ' the file as in use, and the created folder is left in place.
                        File.Copy(bronpad, Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + TextBoxX2.Text + "\" + TextBoxX2.Text + ".pdf", True)
                        Dim documentdata As DocumentData = New DocumentData
                        documentdata.Locatie = Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + TextBoxX2.Text + "\" + TextBoxX2.Text + ".pdf"
                        documentdata.Naam = TextBoxX2.Text
                        documentdata.Datum = TextBoxX4.Text
                        documentdata.Beschrijving = TextBoxX3.Text
                        documentdata.Bedrijf = ComboBoxEx1.SelectedItem.ToString
                        Dim tagsstring As String = ""
                        For Each tags As ListViewItem In ListViewEx1.Items
                            If tagsstring.Length < 1 Then
                                tagsstring = tags.Text
                            Else
                                tagsstring += "," + tags.Text

                            End If
                        Next
                        documentdata.Tags = tagsstring
                        documentdata.Type = ComboBoxEx2.SelectedItem.ToString
                        Dim jsonstring As String = JsonConvert.SerializeObject(documentdata)
                        File.WriteAllText(Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + TextBoxX2.Text + "\" + TextBoxX2.Text + ".json", jsonstring) 'documentdata wegschrijven
                        Beheer.loaddocuments() 'document lijst herladen
                        MessageBoxEx.Show("Document toegevoegt!", "Helemaal klaar!")
                        Me.Close()
                    Catch ex As Exception
                        MessageBoxEx.Show("Document kon niet toegevoegt worden. het is in gebruik?!", "Opdracht mislukt!")
                    End Try
                Else
                    MessageBoxEx.Show("Voeg een bestaand document toe in PDF formaat", "Kan document niet vinden")
                End If
            End If

        End If
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' The dialog result is not checked, so after a cancel the text box still takes whatever
        ' FileName holds.
        OpenFileDialog1.ShowDialog()
        TextBoxX1.Text = OpenFileDialog1.FileName
    End Sub
End Class
