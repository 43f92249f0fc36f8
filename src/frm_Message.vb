''' <summary>
''' Holds no members of its own; the class body is empty.
''' </summary>
Public Class frm_Message

End Class
