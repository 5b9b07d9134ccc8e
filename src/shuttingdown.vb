Public Class shuttingdown
    Private Async Sub shuttingdown_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Het inpakken loopt op de achtergrond, zodat dit venster blijft tekenen.
        Dim packer As New QUARENEXPacker
        Await Task.Run(AddressOf packer.zipall)
        ' Een melding die nog open is (die van Beheer bij Afsluiten) moet eerst dicht: vanuit de
        ' lus van een melding stopt Application.Exit het programma onder Mono niet.
        Do While Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal)
            Await Task.Delay(100)
        Loop
        Application.Exit()
    End Sub
End Class
