Public Class JobTests
    <Fact>
    Public Sub Placeholder()
    End Sub
End Class
