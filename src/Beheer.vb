Imports DevComponents.DotNetBar
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports Ionic
Imports System.Net
Imports PdfiumViewer
Public Class Beheer
    ''' <summary>
    ''' All documents of the current user. It stays Nothing until Load has finished unpacking and
    ''' loaddocuments has run.
    ''' </summary>
    Private founddocuments As List(Of DocumentData)
    Private foundtags As List(Of String)

    '   Function to Make thumbnail
    Public Shared Function ResizeImage(ByVal InputImage As Image) As Image
        ' 16x16 matches the ImageSize of bedrijvenpics.
        Return New Bitmap(InputImage, New Size(16, 16))
    End Function

    Public Function getlogo(url As String, bedrijf As String)
        ' The url is first tried as a file name under resources\bedrijven. Only when no such file
        ' exists is the favicon service asked for a 16x16 image, saved as "<bedrijf>.ico".
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\resources\bedrijven\" & url) Then
            Return Application.StartupPath & "\resources\bedrijven\" & url
        Else
            Try
                Dim request As WebRequest = WebRequest.Create(My.Settings.FaviconUrl & url)
                Using stream = request.GetResponse().GetResponseStream()
                    Dim img As Image = Image.FromStream(stream)
                    Dim bmp As Bitmap = New Bitmap(img)
                    bmp.Save((Application.StartupPath & "\resources\bedrijven\" & bedrijf & ".ico").Replace("\"c, IO.Path.DirectorySeparatorChar))
                    bmp.Dispose()
                    img.Dispose()
                End Using
                Return Application.StartupPath & "\resources\bedrijven\" & bedrijf & ".ico"
            Catch ex As Exception
                Return Nothing
            End Try
        End If
    End Function
    Function zoekoptype(type As String)
        Dim selectedtypedocs As New List(Of DocumentData)
        If founddocuments IsNot Nothing Then
            For Each doc In founddocuments
                ' Substring match, case-sensitive, so a type that contains another type's name
                ' would also be matched.
                If doc.Type.Contains(type) Then
                    selectedtypedocs.Add(doc)
                End If
            Next
            ' The shared Resultaten form is cleared and refilled on every search, so only the
            ' latest result set is shown.
            If Resultaten.ListViewEx1.Items.Count > 0 Then
                Resultaten.ListViewEx1.Items.Clear()
            End If
            For Each doc In selectedtypedocs
                ' Columns are filled in the order Bedrijf, Type, Naam, Beschrijving, Datum, Tags,
                ' Locatie. ImageKey uses the company name so the icon added in laadbedrijven is
                ' picked up.
                Dim item As New ListViewItem
                item.Text = doc.Bedrijf
                item.SubItems.Add(doc.Type)
                item.SubItems.Add(doc.Naam)
                item.SubItems.Add(doc.Beschrijving)
                item.SubItems.Add(doc.Datum)
                item.SubItems.Add(doc.Tags)
                item.SubItems.Add(doc.Locatie)
                item.ImageKey = doc.Bedrijf
                Resultaten.ListViewEx1.Items.Add(item)
            Next
            Resultaten.Show()
        End If
        Return Nothing
    End Function

    Function zoekinbeschrijving(desc As String)
        Dim selecteddocs As New List(Of DocumentData)
        If founddocuments IsNot Nothing Then
            For Each doc In founddocuments
                If doc.Beschrijving.Contains(desc) Then
                    selecteddocs.Add(doc)
                End If
            Next
            If Resultaten.ListViewEx1.Items.Count > 0 Then
                Resultaten.ListViewEx1.Items.Clear()
            End If
            For Each doc In selecteddocs
                Dim item As New ListViewItem
                item.Text = doc.Bedrijf
                item.SubItems.Add(doc.Type)
                item.SubItems.Add(doc.Naam)
                item.SubItems.Add(doc.Beschrijving)
                item.SubItems.Add(doc.Datum)
                item.SubItems.Add(doc.Tags)
                item.SubItems.Add(doc.Locatie)
                item.ImageKey = doc.Bedrijf
                Resultaten.ListViewEx1.Items.Add(item)
            Next
            Resultaten.Show()
        End If
        Return Nothing
    End Function

    Function zoekopdatum(datum As String)
        Dim selecteddocs As New List(Of DocumentData)
        If founddocuments IsNot Nothing Then
            For Each doc In founddocuments
                ' Dates are compared as text, so the input must use the stored format; a partial
                ' value such as "12-1999" matches every day in that month. An empty box matches
                ' every document.
                If doc.Datum.Contains(datum) Then
                    selecteddocs.Add(doc)
                End If
            Next
            If Resultaten.ListViewEx1.Items.Count > 0 Then
                Resultaten.ListViewEx1.Items.Clear()
            End If
            For Each doc In selecteddocs
                Dim item As New ListViewItem
                item.Text = doc.Bedrijf
                item.SubItems.Add(doc.Type)
                item.SubItems.Add(doc.Naam)
                item.SubItems.Add(doc.Beschrijving)
                item.SubItems.Add(doc.Datum)
                item.SubItems.Add(doc.Tags)
                item.SubItems.Add(doc.Locatie)
                item.ImageKey = doc.Bedrijf
                Resultaten.ListViewEx1.Items.Add(item)
            Next
            Resultaten.Show()
        End If
        Return Nothing
    End Function

    Function zoekopnaam(naam As String)
        Dim selecteddocs As New List(Of DocumentData)
        If founddocuments IsNot Nothing Then
            For Each doc In founddocuments
                If doc.Naam.Contains(naam) Then
                    selecteddocs.Add(doc)
                End If
            Next
            If Resultaten.ListViewEx1.Items.Count > 0 Then
                Resultaten.ListViewEx1.Items.Clear()
            End If
            For Each doc In selecteddocs
                Dim item As New ListViewItem
                item.Text = doc.Bedrijf
                item.SubItems.Add(doc.Type)
                item.SubItems.Add(doc.Naam)
                item.SubItems.Add(doc.Beschrijving)
                item.SubItems.Add(doc.Datum)
                item.SubItems.Add(doc.Tags)
                item.SubItems.Add(doc.Locatie)
                item.ImageKey = doc.Bedrijf
                Resultaten.ListViewEx1.Items.Add(item)
            Next
            Resultaten.Show()
        End If
        Return Nothing
    End Function

    Function finddocumentsbytagtypecomp()
        Dim selecteddocs As New List(Of DocumentData)
        Dim istagsel As Boolean = False
        Dim istypesel As Boolean = False
        Dim iscompsel As Boolean = False
        If founddocuments IsNot Nothing Then
            For Each doc In founddocuments
                ' Flags are reset per document; otherwise one earlier match would let every later
                ' document through.
                istagsel = False
                istypesel = False
                iscompsel = False
                If ListViewEx2.SelectedItems.Count > 0 Then
                    For Each tag As ListViewItem In ListViewEx2.SelectedItems
                        ' Tag matching is substring and OR-based: a document passes if any
                        ' selected tag appears anywhere in its comma-joined Tags text, so tag "in"
                        ' also matches "invoice".
                        If doc.Tags.Contains(tag.Text) Then
                            istagsel = True
                        End If
                    Next
                Else
                    istagsel = True
                End If

                ' Type and company lists allow only one selection, so these checks use exact
                ' equality. With no selection the criterion passes, so unselected lists do not
                ' filter.
                If ListViewEx3.SelectedItems.Count = 1 Then
                    If doc.Type = ListViewEx3.SelectedItems.Item(0).Text Then
                        istypesel = True
                    End If
                Else
                    istypesel = True
                End If

                If ListViewEx4.SelectedItems.Count = 1 Then
                    If doc.Bedrijf = ListViewEx4.SelectedItems.Item(0).Text Then
                        iscompsel = True
                    End If
                Else
                    iscompsel = True
                End If


                If istagsel = True And istypesel = True And iscompsel = True Then
                    selecteddocs.Add(doc)
                End If

            Next
            If Resultaten.ListViewEx1.Items.Count > 0 Then
                Resultaten.ListViewEx1.Items.Clear()
            End If
            For Each doc In selecteddocs
                Dim item As New ListViewItem
                item.Text = doc.Bedrijf
                item.SubItems.Add(doc.Type)
                item.SubItems.Add(doc.Naam)
                item.SubItems.Add(doc.Beschrijving)
                item.SubItems.Add(doc.Datum)
                item.SubItems.Add(doc.Tags)
                item.SubItems.Add(doc.Locatie)
                item.ImageKey = doc.Bedrijf
                Resultaten.ListViewEx1.Items.Add(item)
            Next
            Resultaten.Show()
            Return Nothing
        Else
            Return Nothing
        End If
    End Function

    Function loaddocuments()
        founddocuments = New List(Of DocumentData)
        ' Only documents under the current user's own folder, including subfolders, are loaded.
        Dim directory As String = Application.StartupPath & "\Documenten\" & My.Settings.Gebruiker
        Dim datatags As New List(Of String)
        ListViewEx2.Items.Clear()
        If System.IO.Directory.Exists(directory) Then
            'json
            For Each foundFile As FileInfo In New DirectoryInfo(directory).GetFiles("*.json", SearchOption.AllDirectories)
                Dim Contents As String = System.IO.File.ReadAllText(foundFile.FullName)
                Dim doc As DocumentData = JsonConvert.DeserializeObject(Of DocumentData)(Contents)
                founddocuments.Add(doc)
                ' Tags are split on commas without trimming, so "a, b" yields " b" as a tag
                ' distinct from "b". Every document file must have Tags set, or Split throws here.
                Dim words As String() = doc.Tags.Split(New Char() {","c})
                For Each val As String In words
                    If datatags.Contains(val) = False Then
                        datatags.Add(val)
                        ListViewEx2.Items.Add(val)
                    End If
                Next
            Next
            ' When the user's folder does not exist, the list stays empty and the label keeps its
            ' designer text.
            LabelItem1.Text = founddocuments.Count & " Documenten gevonden"
            RibbonBar1.Refresh()
        End If
        Return Nothing
    End Function

    Function laadbedrijven()
        ListViewEx1.Items.Clear()
        ListViewEx4.Items.Clear()
        For Each foundFile As FileInfo In New DirectoryInfo(Application.StartupPath & "\bedrijven").GetFiles("*.json", SearchOption.TopDirectoryOnly)
            Dim naam As String = foundFile.Name
            ' The company key is the file name up to its first dot, so "Acme.nl.json" gives
            ' "Acme". Documents show this icon only when their Bedrijf field equals that key
            ' exactly.
            Dim onlynaam As String = naam.Split("."c)(0)
            Dim filecontents As String = System.IO.File.ReadAllText(Application.StartupPath & "\bedrijven\" & naam)
            Dim bedrijfGegevens As Bedrijf = JsonConvert.DeserializeObject(Of Bedrijf)(filecontents)
            If bedrijfGegevens.Icoon <> "" Then
                ' Image.FromFile keeps the icon file open while the image is in use.
                bedrijvenpics.Images.Add(onlynaam, Image.FromFile(bedrijfGegevens.Icoon.Replace("\"c, IO.Path.DirectorySeparatorChar)))
                Resultaten.BedrijvenPics.Images.Add(onlynaam, Image.FromFile(bedrijfGegevens.Icoon.Replace("\"c, IO.Path.DirectorySeparatorChar)))
            Else
                Dim website As String = bedrijfGegevens.BedrijfContact.Weburl
                If website IsNot Nothing Then
                    Dim iconurl = getlogo(website, onlynaam)
                    If iconurl Is Nothing Then
                        MessageBoxEx.EnableGlass = False
                        MessageBoxEx.Show("Whoops bedrijf met naam " & naam & " heeft geen icoontje of webadres ingesteld.")
                        bedrijvenpics.Images.Add(onlynaam, Image.FromFile((Application.StartupPath & "\resources\question.png").Replace("\"c, IO.Path.DirectorySeparatorChar)))
                        Resultaten.BedrijvenPics.Images.Add(onlynaam, Image.FromFile((Application.StartupPath & "\resources\question.png").Replace("\"c, IO.Path.DirectorySeparatorChar)))
                    Else
                        ' Writing the fetched icon path back into the company JSON means the next
                        ' start reads it from Icoon instead of fetching it again.
                        bedrijfGegevens.Icoon = iconurl
                        Dim serializedentrynew As String = JsonConvert.SerializeObject(bedrijfGegevens, Formatting.Indented)
                        System.IO.File.WriteAllText(Application.StartupPath & "\bedrijven\" & naam, serializedentrynew)
                        bedrijvenpics.Images.Add(onlynaam, Image.FromFile(iconurl.Replace("\"c, IO.Path.DirectorySeparatorChar)))
                        Resultaten.BedrijvenPics.Images.Add(onlynaam, Image.FromFile(iconurl.Replace("\"c, IO.Path.DirectorySeparatorChar)))
                    End If
                End If
            End If
            ' A file named only ".json" gives an empty key and is not listed.
            If onlynaam.Length > 0 Then
                ListViewEx1.Items.Add(onlynaam, onlynaam)
                ListViewEx4.Items.Add(onlynaam, onlynaam)
            End If
        Next
        Return Nothing
    End Function

    Private Sub ListViewEx1_DoubleClick(sender As Object, e As EventArgs) Handles ListViewEx1.DoubleClick
        If Resultaten.ListViewEx1.Items.Count > 0 Then
            Resultaten.ListViewEx1.Items.Clear()
        End If
        For Each doc In founddocuments
            If doc.Bedrijf = ListViewEx1.SelectedItems.Item(0).Text Then
                Dim item As New ListViewItem
                item.Text = ListViewEx1.SelectedItems.Item(0).Text
                item.SubItems.Add(doc.Type)
                item.SubItems.Add(doc.Naam)
                item.SubItems.Add(doc.Beschrijving)
                item.SubItems.Add(doc.Datum)
                item.SubItems.Add(doc.Tags)
                item.SubItems.Add(doc.Locatie)
                item.ImageKey = ListViewEx1.SelectedItems.Item(0).Text
                Resultaten.ListViewEx1.Items.Add(item)
            End If
        Next
        Resultaten.Show()
    End Sub

    Private Sub ButtonItem10_Click(sender As Object, e As EventArgs) Handles ButtonItem10.Click
        If My.Settings.Type = True Then
            UserManager.Show()
        Else
            ' Once refused, the menu item stays disabled for the rest of this session.
            ButtonItem10.Enabled = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("U bent niet gemachtigd om dit te doen", "Geen permissie")
        End If
    End Sub

    Private Sub ButtonItem9_Click(sender As Object, e As EventArgs) Handles ButtonItem9.Click
        Dim newpass = InputBox("Voer een nieuw wachtwoord voor uwzelf in", "Wachtwoord veranderen", "")
        ' Length greater than 7 means at least 8 characters. Cancelling InputBox returns an empty
        ' string and lands in the too-short branch.
        If newpass.Length > 7 Then
            Dim gebruikerpad As String = Application.StartupPath & "\Gebruikers\" & My.Settings.Gebruiker & ".gebruiker"
            Dim encryptedcontents = IO.File.ReadAllText(gebruikerpad)
            ' The user file is decrypted, changed and encrypted again as a whole, so every other
            ' field in it is written back unchanged.
            Dim decryptedcontents = ClassLibrary1.EncryptDecrypt.Decrypt(encryptedcontents)
            Dim gebruiker As GebruikerData = JsonConvert.DeserializeObject(Of GebruikerData)(decryptedcontents)
            gebruiker.Password = newpass
            Dim serialisedentry As String = JsonConvert.SerializeObject(gebruiker)
            Dim encrypted As String = ClassLibrary1.EncryptDecrypt.Encrypt(serialisedentry)
            System.IO.File.WriteAllText(gebruikerpad, encrypted)
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Uw wachtwoord is aangepast", "Klaar!")
        Else
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Uw wachtwoord moet minstens 8 tekens bevatten", "Te weinig tekens")
        End If
    End Sub

    Private Sub ListViewEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewEx1.SelectedIndexChanged

    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        ListViewEx2.SelectedItems.Clear()
    End Sub

    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        ListViewEx3.SelectedItems.Clear()
    End Sub

    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        ListViewEx4.SelectedItems.Clear()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' The combined search runs only when at least one of the three lists has a selection;
        ' otherwise the button does nothing.
        If ListViewEx2.SelectedItems.Count > 0 Or ListViewEx3.SelectedItems.Count > 0 Or ListViewEx4.SelectedItems.Count > 0 Then
            finddocumentsbytagtypecomp()
        End If
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        zoekopnaam(TextBoxX1.Text)
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        zoekopdatum(TextBoxX2.Text)
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        zoekinbeschrijving(TextBoxX3.Text)
    End Sub

    Private Sub MetroTileItem1_Click(sender As Object, e As EventArgs) Handles MetroTileItem1.Click
        zoekoptype("Facturen")
    End Sub

    Private Sub MetroTileItem2_Click(sender As Object, e As EventArgs) Handles MetroTileItem2.Click
        ' The tile title is "Specificatie", but the value passed is the plural, the same text as
        ' the Type filter list and the stored Type.
        zoekoptype("Specificaties")
    End Sub

    Private Sub MetroTileItem3_Click(sender As Object, e As EventArgs) Handles MetroTileItem3.Click
        zoekoptype("Handleidingen")
    End Sub

    Private Sub MetroTileItem5_Click(sender As Object, e As EventArgs) Handles MetroTileItem5.Click
        zoekoptype("Offertes")
    End Sub

    Private Sub MetroTileItem7_Click(sender As Object, e As EventArgs) Handles MetroTileItem7.Click
        zoekoptype("GarantieBewijzen")
    End Sub

    Private Sub MetroTileItem8_Click(sender As Object, e As EventArgs) Handles MetroTileItem8.Click
        zoekoptype("InformatiefDocument")
    End Sub

    Private Sub MetroTileItem9_Click(sender As Object, e As EventArgs) Handles MetroTileItem9.Click
        zoekoptype("Overeenkomsten")
    End Sub

    Private Sub MetroTileItem4_Click(sender As Object, e As EventArgs) Handles MetroTileItem4.Click
        zoekoptype("Overige")
    End Sub
    Private Sub Beheer_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MessageBoxEx.EnableGlass = False
        ' The message box is modal, so the shutdown form only appears after the user clicks OK.
        MessageBoxEx.Show("We gaan nu afsluiten. dit kan even duren we versleutelen uw documenten" & Environment.NewLine & "Stop dit programma niet zelf! uw documenten kunnen beschadigt raken erdoor" & Environment.NewLine & "Klik OK om af te sluiten", "Let-Op!", MessageBoxButtons.OK)
        shuttingdown.Show()
    End Sub
    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        ' founddocuments is Nothing until Load has finished; a click before that gets the same
        ' message as an empty list.
        If founddocuments IsNot Nothing AndAlso founddocuments.Count > 0 Then
            If Resultaten.ListViewEx1.Items.Count > 0 Then
                Resultaten.ListViewEx1.Items.Clear()
            End If
            For Each doc In founddocuments
                Dim item As New ListViewItem
                item.Text = doc.Bedrijf
                item.SubItems.Add(doc.Type)
                item.SubItems.Add(doc.Naam)
                item.SubItems.Add(doc.Beschrijving)
                item.SubItems.Add(doc.Datum)
                item.SubItems.Add(doc.Tags)
                item.SubItems.Add(doc.Locatie)
                item.ImageKey = doc.Bedrijf
                Resultaten.ListViewEx1.Items.Add(item)
            Next
            Resultaten.Show()
        Else
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Er zijn nog geen documenten om weer tegeven", "Opdracht mislukt!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        BedrijfToevoegen.Show()
    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        documentToevoegen.Show()
    End Sub

    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        multitoevoegen.Show()
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        ' Close raises Closing, which shows the same warning and shutdown form as the window's
        ' close button.
        shuttingdown.Show()
        Me.Close()
    End Sub
    Private Async Sub Beheer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' getlogo saves downloaded icons into this folder, so it must exist before laadbedrijven
        ' runs.
        If Not System.IO.Directory.Exists(Application.StartupPath & "\resources\bedrijven") Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\resources\bedrijven")
        End If
        Dim unpacktask As New List(Of Task)
        unpacktask.Add(Task.Run(AddressOf unpackall))
        ' Companies and documents are read from disk only after unpacking finishes. Await resumes
        ' on the UI thread, which the list and ribbon updates below need.
        Await Task.WhenAll(unpacktask)
        laadbedrijven()
        loaddocuments()
        RibbonBar1.Update()
    End Sub

    ''' <summary>
    ''' Always returns True; its only purpose is to let Load await the unpacking.
    ''' </summary>
    Private Async Function unpackall() As Task(Of Boolean)
        Dim packer As New QUARENEXPacker
        Await Task.Run(AddressOf packer.unzipall)
        Return True
    End Function

End Class
