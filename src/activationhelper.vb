''' <summary>
''' Declares an empty class that holds no members, state or behavior.
''' </summary>
Public Class activationhelper

End Class
