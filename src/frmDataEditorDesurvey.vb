''' <summary>
''' Declares an empty class that defines no fields, methods or event handlers of its own.
''' </summary>
Public Class frmDataEditorDesurvey

End Class
