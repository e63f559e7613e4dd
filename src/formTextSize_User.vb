''' <summary>
''' Covers formMain exactly by copying its position and size on load, then lets the user pick a text
''' size: btnLarge stores 36 and btnMiddle 24 in the shared textSize before AllsetFontSize applies
''' it and timerOnOff runs. Closing raises FormClosing, which calls timerOnOff again, so a size
''' choice calls it twice while btnBack calls it once.
''' </summary>
Public Class formTextSize_User
    Private Sub formTextSize_User_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        With formMain
            Me.Top = .Top
            Me.Left = .Left
            Me.Height = .Height
            Me.Width = .Width
        End With
    End Sub

    ''' <summary>
    ''' Any other sender, btnSmall among them, gets 12.
    ''' </summary>
    Private Sub btnFontSize(sender As System.Object, e As System.EventArgs) Handles btnSmall.Click, btnLarge.Click, btnMiddle.Click
        If sender Is btnLarge Then
            textSize = 36
        ElseIf sender Is btnMiddle Then
            textSize = 24
        Else
            textSize = 12
        End If
        AllsetFontSize()
        Call timerOnOff()
        Me.Close()
    End Sub

    Private Sub thisFormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call timerOnOff()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub
End Class
