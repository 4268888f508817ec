' Gives the cancel and save buttons a hover effect and handles cancel: pointing at a button sets a
' green image and hand cursor taken from frmNeches, leaving restores the blue image and default
' cursor, and cancel closes the form after a message.
Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
      ' MsgBoxRtlReading shows the Hebrew text right to left, and Close runs only after the user
      ' dismisses the box.
      MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
      Me.Close()
   End Sub

   Private Sub btnBitul_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave
      btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
      btnBitul.Cursor = Cursors.Default
   End Sub

   Private Sub btnBitul_MouseMove(sender As Object, e As MouseEventArgs) Handles btnBitul.MouseMove
      ' MouseMove fires repeatedly while the pointer is over the button, so the image is set again
      ' on every move.
      btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
      btnBitul.Cursor = Cursors.Hand
   End Sub

   Private Sub btnSave_MouseLeave(sender As Object, e As EventArgs) Handles btnSave.MouseLeave
      btnSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
      btnSave.Cursor = Cursors.Default
   End Sub

   Private Sub btnSave_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSave.MouseMove
      btnSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
      btnSave.Cursor = Cursors.Hand
   End Sub

End Class
