''' <summary>
''' Program-wide shared state: pause flag, delay in milliseconds, sleigh speeds, screen size and
''' random generators.
''' </summary>
Module Module1
    Public Screenwidth, Screenheight As Integer
    Public RandomH As New Random
    Public RandomW As New Random
    Public Pause As Boolean
    Public Delaytime As Integer
    Public SleighClimbSpd As Integer = 1
    Public SleighSpeed As Integer = 6


End Module
