''' <summary>
''' Declares an empty Start class that has no members or behavior.
''' </summary>
Public Class Start

End Class
