''' <summary>
''' Window that shows the program's usage steps; this class adds no behavior of its own.
''' </summary>
Public Class Justhideshow_HowToUse

End Class
