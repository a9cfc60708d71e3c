''' <summary>
''' Holds one shared string property, Value00, and nothing else.
''' </summary>
Class Resources_fr
    Public Shared Property Value00() As String
End Class
