Module Module1
    ''' <summary>
    ''' The keys the player holds, shared by every level, and the seconds that level 2 counts
    ''' for the score.
    ''' </summary>
    Public hasgold As Boolean
    Public hasred As Boolean
    Public hasfinal As Boolean
    Public scoretime As Integer
End Module
