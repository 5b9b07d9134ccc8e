' Bulk-imports every PDF at the top level of a chosen folder. The user first picks a folder,
' builds a tag list and chooses a type. The import button then copies each PDF into its own folder
' under Documenten\<user> beside the executable and writes a JSON metadata file next to it.
' Finally it calls Beheer.loaddocuments and closes the form.
Imports System.IO
Imports DevComponents.DotNetBar
Imports Newtonsoft.Json

Public Class multitoevoegen
    Private Sub multitoevoegen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxX1.Text = ""
        ListViewEx1.Items.Clear()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' InputBox returns an empty string on Cancel, so the length check skips cancelled or blank
        ' input. Duplicate tags are still accepted.
        Dim tag As String = InputBox("Vul een tag in", "Tag toevoegen", "")
        If (tag.Length > 0) Then
            ListViewEx1.Items.Add(tag)
        End If
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        If ListViewEx1.SelectedItems.Count > 0 Then
            ' Only the first selected tag is removed per click.
            ListViewEx1.Items.Remove(ListViewEx1.SelectedItems(0))
        End If
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ' The import needs a chosen folder, at least one tag and a type.
        If (TextBoxX1.Text.Length > 0 And ListViewEx1.Items.Count > 0 And ComboBoxEx2.SelectedItem IsNot Nothing) Then
            Dim path As String = TextBoxX1.Text
            If (Directory.Exists(path)) Then

                'Maak tag tekst
                Dim finaltag As String = ""
                ' Joins the tags with bare commas, so "werk" and "2023" become "werk,2023".
                For Each i As ListViewItem In ListViewEx1.Items
                    If (finaltag.Length < 1) Then
                        finaltag = i.Text
                    Else
                        finaltag += "," + i.Text
                    End If
                Next

                'Maak lijst met documenten
                Dim dInfo As New DirectoryInfo(path)
                ' Subfolders are not searched. With no PDFs the loop does nothing, but the success
                ' message still shows and the form closes.
                Dim files = dInfo.GetFiles("*.pdf", SearchOption.TopDirectoryOnly)

                'Stop alle docs in de database en maak meta
                For Each i As FileInfo In files
                    ' For example, C:\Scans\Acme\rapport.pdf becomes
                    ' Documenten\<user>\rapport\rapport.pdf. A second file with the same base name
                    ' overwrites the first because Copy uses overwrite=True.
                    My.Computer.FileSystem.CreateDirectory(Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + System.IO.Path.GetFileNameWithoutExtension(i.FullName))
                    File.Copy(i.FullName, Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + System.IO.Path.GetFileNameWithoutExtension(i.FullName) + "\" + System.IO.Path.GetFileNameWithoutExtension(i.FullName) + ".pdf", True)
                    Dim metadata As New DocumentData
                    metadata.Locatie = Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + System.IO.Path.GetFileNameWithoutExtension(i.FullName) + "\" + System.IO.Path.GetFileNameWithoutExtension(i.FullName) + ".pdf"
                    metadata.Naam = System.IO.Path.GetFileNameWithoutExtension(i.FullName)
                    ' Every imported document gets the same fixed date and description. Bedrijf is
                    ' the source folder's name, "Acme" in the example.
                    metadata.Datum = "01-01-1990"
                    metadata.Beschrijving = "MultiAdded Document"
                    metadata.Bedrijf = System.IO.Path.GetFileName(i.DirectoryName)
                    metadata.Tags = finaltag
                    metadata.Type = ComboBoxEx2.SelectedItem.ToString()
                    Dim jsonString As String = JsonConvert.SerializeObject(metadata)
                    ' WriteAllText replaces any existing JSON for that name, matching the
                    ' overwritten PDF.
                    File.WriteAllText(Application.StartupPath + "\Documenten\" + My.Settings.Gebruiker + "\" + System.IO.Path.GetFileNameWithoutExtension(i.FullName) + "\" + System.IO.Path.GetFileNameWithoutExtension(i.FullName) + ".json", jsonString)
                Next

                Beheer.loaddocuments()
                MessageBoxEx.Show("Documenten toegevoegd!", "Helemaal klaar!")

                Me.Close()

            Else
                MessageBoxEx.Show("Voeg een bestaand document toe in PDF formaat", "Kan document niet vinden")
            End If
        End If

    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' The dialog result is ignored. On Cancel, SelectedPath keeps its previous value, which is
        ' empty the first time.
        FolderBrowserDialog1.ShowDialog()
        TextBoxX1.Text = FolderBrowserDialog1.SelectedPath
    End Sub
End Class
