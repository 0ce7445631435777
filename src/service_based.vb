''' <summary>
''' Declares a class with no members, so it adds no behavior.
''' </summary>
Public Class service_based

End Class
