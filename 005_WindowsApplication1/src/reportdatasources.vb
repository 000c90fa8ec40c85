''' <summary>
''' Keeps a string and an object, given to the constructor, in private fields.
''' </summary>
Friend Class reportdatasources
    Private _p1 As String
    Private _p2 As Object

    Public Sub New(ByVal p1 As String, ByVal p2 As Object)
        _p1 = p1
        _p2 = p2
    End Sub
End Class
