''' <summary>
''' Declares an empty class body, with no members, state or event handling defined.
''' </summary>
Public Class Form_NewUser

End Class
