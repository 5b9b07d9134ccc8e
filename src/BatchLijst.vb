Imports System.IO
Imports DevComponents.DotNetBar

Public Class BatchLijst
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Kopieert elk document op de lijst (kolom Pad) naar de gekozen map.
        If ListViewEx1.Items.Count > 0 AndAlso FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            For Each document As ListViewItem In ListViewEx1.Items
                Dim pad As String = document.SubItems(1).Text
                File.Copy(pad, Path.Combine(FolderBrowserDialog1.SelectedPath, Path.GetFileName(pad)), True)
            Next
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("De documenten zijn geëxporteerd", "Helemaal klaar!")
        End If
    End Sub
End Class
