Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports GARDELIN
Imports Newtonsoft.Json
Imports Xunit

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program does, and answers
''' its modal dialogs, so that no test waits on a message box or InputBox. Each test starts the
''' program afresh on a new thread, with the data folders as a first start finds them.
''' </summary>
Friend NotInheritable Class Ui
    Private Shared host As Control
    Private Shared uiThread As Thread
    Private Shared failure As Exception
    Private Shared running As Boolean
    ''' <summary>What the next dialogs get: the button to click and, for InputBox, the text.</summary>
    Public Shared ReadOnly Answers As New Queue(Of String())
    ''' <summary>Caption and text of each dialog answered.</summary>
    Public Shared ReadOnly Shown As New List(Of String)
    Public Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Public Shared ReadOnly Property Forms As GARDELIN.My.MyProject.MyForms
        Get
            Return GARDELIN.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Ends the program's thread and puts the data folders back as shipped.</summary>
    Public Shared Sub Reset()
        Quit()
        Answers.Clear()
        Shown.Clear()
        For Each map In {"Documenten", "bedrijven", "resources\bedrijven", "Printer", "Export"}
            If Directory.Exists(Path.Combine(Folder, map)) Then Directory.Delete(Path.Combine(Folder, map), True)
        Next
        File.Delete(Path.Combine(Folder, "Documenten.zip"))
        Directory.CreateDirectory(Path.Combine(Folder, "bedrijven"))
        For Each gebruiker In Directory.GetFiles(Path.Combine(Folder, "Gebruikers"))
            File.Delete(gebruiker)
        Next
        File.Copy(Path.Combine(Folder, "admin.gebruiker"), Path.Combine(Folder, "Gebruikers", "admin.gebruiker"))
    End Sub

    Public Shared Sub Quit()
        If uiThread IsNot Nothing AndAlso uiThread.IsAlive Then
            host.Invoke(Sub()
                            ' Disposing raises no Closing, so Beheer doesn't pack the documents.
                            For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                form.Dispose()
                            Next
                            running = False
                        End Sub)
            uiThread.Join()
        End If
    End Sub

    ''' <summary>Runs the action on the program's thread, starting the program when it isn't running.</summary>
    Public Shared Sub Run(action As Action)
        If uiThread Is Nothing OrElse Not uiThread.IsAlive Then Start()
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        Dim fout As Exception = failure
        failure = Nothing
        If fout IsNot Nothing Then Throw New TargetInvocationException(fout)
    End Sub

    Private Shared Sub Start()
        Dim ready As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  AddHandler Application.ThreadException, Sub(s, e) failure = e.Exception
                                  host = New Control()
                                  host.CreateControl()
                                  ' Mono's context posts to a control of the first thread that made one.
                                  Dim parking As New Control()
                                  parking.CreateControl()
                                  GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, parking)
                                  Dim timer As New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                  AddHandler timer.Tick, AddressOf Answer
                                  running = True
                                  ready.Set()
                                  ' Not Application.Run: on Mono only the first thread that ran it can end it.
                                  Do While running
                                      Application.DoEvents()
                                      Thread.Sleep(5)
                                  Loop
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Waits until the program has ended itself with Application.Exit, which closes every form.</summary>
    Public Shared Sub WaitForExit()
        Run(Sub() WaitFor(Function() Application.OpenForms.Count = 0))
        Quit()
    End Sub

    Private Shared Sub Answer(sender As Object, e As EventArgs)
        Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog IsNot Nothing Then
            Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(dialog)
            Shown.Add(dialog.Text & ": " & text)
            Dim reply As String() = If(Answers.Count > 0, Answers.Dequeue(), {"OK"})
            Dim all = AllControls(dialog).ToList()
            If reply.Length > 1 Then all.OfType(Of TextBox)().First().Text = reply(1)
            all.OfType(Of Button)().First(Function(b) b.Text = reply(0)).PerformClick()
        End If
    End Sub

    Private Shared Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild In AllControls(child)
                Yield grandchild
            Next
        Next
    End Function

    ''' <summary>Pumps messages on the program's thread until the condition holds.</summary>
    Public Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim until As DateTime = DateTime.Now.AddSeconds(15)
        Do Until condition() OrElse DateTime.Now > until OrElse failure IsNot Nothing
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure)
        Assert.True(condition(), "timed out")
    End Sub

    ''' <summary>Fills in the login form and clicks its button, without waiting for Beheer.</summary>
    Public Shared Sub SubmitLogin(naam As String, wachtwoord As String)
        Forms.Login.Show()
        Forms.Login.TextBoxX1.Text = naam
        Forms.Login.TextBoxX2.Text = wachtwoord
        Forms.Login.ButtonX1.PerformClick()
    End Sub

    ''' <summary>Logs in through the login form and waits until Beheer has loaded.</summary>
    Public Shared Sub LogIn(naam As String, wachtwoord As String)
        SubmitLogin(naam, wachtwoord)
        WaitFor(Function() Forms.Beheer.Visible AndAlso Loaded())
    End Sub

    Public Shared Function Loaded() As Boolean
        Return GetType(Beheer).GetField("founddocuments", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Forms.Beheer) IsNot Nothing
    End Function

    Public Shared Sub Raise(control As Control, name As String)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Column texts of each row in Resultaten, row by row.</summary>
    Public Shared Function Rows() As List(Of String)
        Return Forms.Resultaten.ListViewEx1.Items.Cast(Of ListViewItem)().
            Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Take(6).Select(Function(s) s.Text))).ToList()
    End Function

    ''' <summary>The Naam column of each row in Resultaten.</summary>
    Public Shared Function Names() As IEnumerable(Of String)
        Return Rows().Select(Function(r) r.Split("|"c)(2))
    End Function

    Public Shared Sub SelectRow(naam As String)
        Forms.Resultaten.ListViewEx1.SelectedItems.Clear()
        Forms.Resultaten.ListViewEx1.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(2).Text = naam).Selected = True
    End Sub

    Public Shared Sub Company(naam As String, Optional icoon As String = "", Optional weburl As String = Nothing)
        Dim bedrijf As New Bedrijf With {.Naam = naam, .Icoon = icoon, .BedrijfContact = New BedrijfContact With {.Weburl = weburl}}
        File.WriteAllText(Path.Combine(Folder, "bedrijven", naam & ".json"), JsonConvert.SerializeObject(bedrijf))
    End Sub

    ''' <summary>A stored document, laid out as Document Toevoegen stores it.</summary>
    Public Shared Function Document(naam As String, type As String, bedrijf As String, tags As String,
                                    Optional datum As String = "01-01-2020", Optional beschrijving As String = "Omschrijving",
                                    Optional gebruiker As String = "admin", Optional pages As Integer = 1) As String
        Dim map As String = Path.Combine(Folder, "Documenten", gebruiker, naam)
        Dim pdf As String = Path.Combine(map, naam & ".pdf")
        Directory.CreateDirectory(map)
        Ui.Pdf(pdf, pages)
        Dim data As New DocumentData With {.Naam = naam, .Type = type, .Bedrijf = bedrijf, .Tags = tags, .Datum = datum,
            .Beschrijving = beschrijving, .Locatie = pdf}
        File.WriteAllText(Path.Combine(map, naam & ".json"), JsonConvert.SerializeObject(data))
        Return pdf
    End Function

    Public Shared Sub Pdf(file As String, pages As Integer)
        Dim kids = String.Join(" ", Enumerable.Range(3, pages).Select(Function(n) n & " 0 R"))
        Dim objects = String.Concat(Enumerable.Range(3, pages).Select(Function(n) n & " 0 obj <</Type /Page /Parent 2 0 R /MediaBox [0 0 612 792]>> endobj" & vbLf))
        IO.File.WriteAllText(file, "%PDF-1.4" & vbLf & "1 0 obj <</Type /Catalog /Pages 2 0 R>> endobj" & vbLf &
            "2 0 obj <</Type /Pages /Kids [" & kids & "] /Count " & pages & ">> endobj" & vbLf & objects &
            "trailer <</Root 1 0 R>>" & vbLf & "%%EOF" & vbLf)
    End Sub

    Public Shared Sub User(naam As String, wachtwoord As String, type As String)
        Dim gebruiker As New GebruikerData With {.Naam = naam, .Password = wachtwoord, .CreateDate = "01-01-2020", .Type = type}
        File.WriteAllText(Path.Combine(Folder, "Gebruikers", naam & ".gebruiker"), ClassLibrary1.EncryptDecrypt.Encrypt(JsonConvert.SerializeObject(gebruiker)))
    End Sub
End Class
