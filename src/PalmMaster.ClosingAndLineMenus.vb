' Form closing and two menu handlers: on close, every PalmMaster row with a positive Id gets Stts
' set to No, then CheckCD and Loading are closed; the menu items attach LifeLine1 or HeadLine1 to
' this form as an MDI child and show it.
Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form

    Private Sub PalmMaster_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            executereader("update PalmMaster Set Stts=No Where Id>0")
            CheckCD.Close()
            Loading.Close()
        Catch ex As Exception
            ' Any failure skips the remaining steps, so a failed update leaves CheckCD and Loading
            ' open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LifeLineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LifeLineToolStripMenuItem.Click
        Try
            LifeLine1.MdiParent = Me
            LifeLine1.BringToFront()
            LifeLine1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub HeartLineToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HeartLineToolStripMenuItem1.Click
        Try
            HeadLine1.MdiParent = Me
            HeadLine1.Show()
            HeadLine1.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
