''' <summary>
''' Declares a public class whose body here defines no fields, properties or methods.
''' </summary>
Public Class First_Start_Guide

End Class
