''' <summary>
''' Declares the public Preview type; this declaration adds no members, state or behavior.
''' </summary>
Public Class Preview

End Class
