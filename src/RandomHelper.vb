''' <summary>
''' Draws random integers in [low, high) from one shared generator.
''' </summary>
Module RandomHelper
    Private generator As Random = New Random()
    Function RND(low As Integer, high As Integer) As Integer
        Return generator.Next(low, high)
    End Function
End Module
