''' <summary>
''' Plain data holder pairing a category code with its description.
''' </summary>
Public Class Category

    Public Property Codcat As String

    Public Property Descrizione As String

End Class
