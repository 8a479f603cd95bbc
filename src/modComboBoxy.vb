''' <summary>
''' Inherits only from Object and is not NotInheritable, so other classes can derive from it.
''' </summary>
Public Class modComboBoxy

End Class
