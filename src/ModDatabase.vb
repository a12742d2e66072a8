''' <summary>
''' Declares a class with no members, so it carries no state or behavior of its own.
''' </summary>
Public Class ModDatabase

End Class
