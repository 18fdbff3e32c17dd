''' <summary>
''' Declares a public class with no members, fields or handlers of its own.
''' </summary>
Public Class FormDolarLibre

End Class
