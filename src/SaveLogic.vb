' Declares plain data classes that Newtonsoft.Json converts to and from JSON. Each property has an
' explicit JSON key, so renaming a property in code leaves the saved key unchanged. Bedrijf holds
' its contact details as a nested object.
Imports Newtonsoft.Json

#Region "Structured Data"

''' <summary>
''' Data structuur van de gebruiker
''' </summary>
Public Class GebruikerData
    <JsonProperty("Naam")>
    Public Property Naam As String
    <JsonProperty("Password")>
    Public Property Password As String
    ''' <summary>
    ''' Kept as a string, so no date parsing or format check happens when reading or writing.
    ''' </summary>
    <JsonProperty("CreateDate")>
    Public Property CreateDate As String
    <JsonProperty("Type")>
    Public Property Type As String
End Class

''' <summary>
''' Data structuur van een document
''' </summary>
Public Class DocumentData
    <JsonProperty("Naam")>
    Public Property Naam As String
    <JsonProperty("Beschrijving")>
    Public Property Beschrijving As String
    <JsonProperty("Tags")>
    Public Property Tags As String
    <JsonProperty("Type")>
    Public Property Type As String
    ''' <summary>
    ''' Also a plain string, with no date conversion.
    ''' </summary>
    <JsonProperty("Datum")>
    Public Property Datum As String
    <JsonProperty("Bedrijf")>
    Public Property Bedrijf As String
    <JsonProperty("Locatie")>
    Public Property Locatie As String
End Class


Public Class BedrijfContact
    <JsonProperty("Weburl")>
    Public Property Weburl As String
    <JsonProperty("Telefoon")>
    Public Property Telefoon As String
    <JsonProperty("Email")>
    Public Property Email As String
End Class

Public Class Bedrijf
    <JsonProperty("Naam")>
    Public Property Naam As String
    <JsonProperty("Icoon")>
    Public Property Icoon As String
    ''' <summary>
    ''' Serialized as a nested object under this key, and left Nothing when the key is missing from
    ''' the input.
    ''' </summary>
    <JsonProperty("BedrijfContact")>
    Public Property BedrijfContact As BedrijfContact
End Class
#End Region
