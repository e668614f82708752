''' <summary>
''' OK and Cancel buttons each store their choice in DialogResult and then close the form, so the
''' code that opened it can read which button was pressed.
''' </summary>
Public Class dlgUserName

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' DialogResult is set before Close, so the result is already in place when the form
        ' closes.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close() 
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
