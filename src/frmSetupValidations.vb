''' <summary>
''' Closes the form when either OK or Cancel is clicked.
''' </summary>
Public Class frmSetupValidations

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click, btnCancel.Click
        Me.Close()
    End Sub
End Class
