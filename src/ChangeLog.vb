''' <summary>
''' Declares the ChangeLog type; its class body adds no members.
''' </summary>
Public Class ChangeLog

End Class
