''' <summary>
''' Stores a text size of 18, 14 or 10 in publicDim.textSize, applies it via
''' ModButton.AllsetFontSize, and calls modTimer.timerOnOff on selection and again on closing.
''' </summary>
Public Class formTextSize

  Public Sub New()
    InitializeComponent()
  End Sub

  Private Sub btnFontSize(ByVal sender As Object, ByVal e As EventArgs) Handles btnLarge.Click, btnMiddle.Click, btnSmall.Click
    If sender Is btnLarge Then
      publicDim.textSize = 18
    ElseIf sender Is btnMiddle Then
      publicDim.textSize = 14
    Else
      publicDim.textSize = 10
    End If
    ModButton.AllsetFontSize()
    modTimer.timerOnOff()
    ' Close raises FormClosing, so timerOnOff runs a second time.
    Me.Close()
  End Sub

  Private Sub thisFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    modTimer.timerOnOff()
  End Sub
End Class
