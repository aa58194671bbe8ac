' Holds the deserialized API response, a list of matched game entries.
Imports System.Collections.Generic

Public Class ApiResult
    Public Property bgg_info As List(Of BggInfo)
End Class
