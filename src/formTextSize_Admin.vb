''' <summary>
''' Lets an admin pick a font size from a row of buttons; the clicked button's caption number is
''' written into formAdminSet.numFontSize before closing, while btnClose closes without changing it.
''' </summary>
Public Class formTextSize_Admin

    Private Sub Button_Click(sender As System.Object, e As System.EventArgs) Handles btn10.Click, btn15.Click, btn20.Click, btn25.Click, btn30.Click, btn35.Click, btn40.Click
        formAdminSet.numFontSize.Value = CType(sender, Button).Text
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
