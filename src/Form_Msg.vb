''' <summary>
''' Declares the Form_Msg class; this declaration adds no fields, methods or event handlers.
''' </summary>
Public Class Form_Msg

End Class
