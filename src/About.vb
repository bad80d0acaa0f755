''' <summary>
''' Declares a public class whose body here defines no fields, properties or methods.
''' </summary>
Public Class About

End Class
