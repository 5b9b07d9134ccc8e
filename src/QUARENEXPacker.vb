Imports System.IO
Imports Ionic.Zip

''' <summary>
''' Bewaart de map Documenten bij het afsluiten als één versleuteld zip-archief ernaast, en zet hem
''' bij het starten terug uit dat archief.
''' </summary>
Public Class QUARENEXPacker
    Private ReadOnly map As String = Application.StartupPath & "\Documenten"
    Private ReadOnly archief As String = Application.StartupPath & "\Documenten.zip"
    Private Const Wachtwoord As String = "GARDELIN-Documenten"

    ''' <summary>
    ''' Pakt de map in met AES-256 en een wachtwoord en verwijdert daarna de leesbare map.
    ''' </summary>
    Public Sub zipall()
        If Directory.Exists(map) Then
            Using zip As New ZipFile()
                zip.Password = Wachtwoord
                zip.Encryption = EncryptionAlgorithm.WinZipAes256
                zip.AddDirectory(map)
                zip.Save(archief)
            End Using
            Directory.Delete(map, True)
        End If
    End Sub

    ''' <summary>
    ''' Zet de map terug uit het archief en verwijdert het archief. Zonder archief gebeurt er niets.
    ''' </summary>
    Public Sub unzipall()
        If File.Exists(archief) Then
            Using zip As ZipFile = ZipFile.Read(archief)
                zip.Password = Wachtwoord
                zip.ExtractAll(map, ExtractExistingFileAction.OverwriteSilently)
            End Using
            File.Delete(archief)
        End If
    End Sub
End Class
