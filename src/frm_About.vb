''' <summary>
''' Declares the About form, which has no members or event handlers of its own.
''' </summary>
Public Class frm_About

End Class
