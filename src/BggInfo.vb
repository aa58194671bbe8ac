''' <summary>
''' One matched game; Json.NET fills each property from the same-named response key.
''' </summary>
Public Class BggInfo
    Public Property id As String
    Public Property name As String
    Public Property thumbnail_url As String
    Public Property update_url As String
End Class
