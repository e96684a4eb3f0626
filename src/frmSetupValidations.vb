''' <summary>
''' Has no code of its own beyond its OK and Cancel buttons.
''' </summary>
Public Class frmSetupValidations

End Class
