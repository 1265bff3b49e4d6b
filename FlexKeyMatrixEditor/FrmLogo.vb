''' <summary>
''' Splash form that stretches its picture box over the whole form when it loads, then closes itself
''' on the first Timer1 tick. Clicking the picture runs the same tick handler, so the form closes at
''' once.
''' </summary>
Public Class FrmLogo

  Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    Timer1.Enabled = False
    Me.Close()
  End Sub

  Private Sub FrmLogo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    pictureBox1.Left = 0
    pictureBox1.Top = 0
    pictureBox1.Width = Me.Width
    pictureBox1.Height = Me.Height
  End Sub

  Private Sub pictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureBox1.Click
    Timer1_Tick(Nothing, Nothing)
  End Sub
End Class
