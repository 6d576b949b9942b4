' Four click handlers each open the Remedy child form inside this MDI parent. Each looks up the
' Rmdy row whose question column equals the clicked control's caption, using the _E columns when
' rbEnglish is checked and the _H columns otherwise. It then sets Stts on one fixed PalmMaster row
' and ticks Remedy.cb1. All lookups share MyReader, which executereader replaces, so each Read
' applies only to the query just issued. A LocationChanged handler keeps the window at the screen
' origin and maximized unless it is minimized.
Option Strict On

Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form

    Private Sub q16_Click(sender As Object, e As EventArgs) Handles q16.Click
        Try
            ' Label3 gets the same ID that the update below writes, so change both together when
            ' editing a handler.
            Label3.Text = "947"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me
            If rbEnglish.Checked = True Then
                ' Doubling single quotes keeps a caption with an apostrophe as one SQL literal,
                ' e.g. Child's cough becomes 'Child''s cough'.
                executereader("Select * from Rmdy where R_Q_E='" + Replace(q16.Text, "'", "''") + "'")
                ' Only the first matching row is read; with no match, Remedy keeps whatever text
                ' it showed before.
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_E"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_E"))
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" + Replace(q16.Text, "'", "''") + "'")
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_H"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_H"))
                End If
            End If
            ' This runs whether or not a matching remedy row was found.
            executereader("update PalmMaster Set Stts=yes Where ID=947")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q17_Click(sender As Object, e As EventArgs) Handles q17.Click
        Try
            ' Same flow as q16_Click, keyed to row 948.
            Label3.Text = "948"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me
            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" + Replace(q17.Text, "'", "''") + "'")
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_E"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_E"))
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" + Replace(q17.Text, "'", "''") + "'")
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_H"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_H"))
                End If
            End If
            executereader("update PalmMaster Set Stts=yes Where ID=948")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q18_Click(sender As Object, e As EventArgs) Handles q18.Click
        Try
            ' Same flow as q16_Click, keyed to row 949.
            Label3.Text = "949"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me
            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" + Replace(q18.Text, "'", "''") + "'")
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_E"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_E"))
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" + Replace(q18.Text, "'", "''") + "'")
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_H"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_H"))
                End If
            End If
            executereader("update PalmMaster Set Stts=yes Where ID=949")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub q19_Click(sender As Object, e As EventArgs) Handles q19.Click
        Try
            ' Same flow as q16_Click, keyed to row 950.
            Label3.Text = "950"
            Remedy.Show()
            Remedy.BringToFront()
            Remedy.MdiParent = Me
            If rbEnglish.Checked = True Then
                executereader("Select * from Rmdy where R_Q_E='" + Replace(q19.Text, "'", "''") + "'")
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_E"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_E"))
                End If
            Else
                executereader("Select * from Rmdy where R_Q_H='" + Replace(q19.Text, "'", "''") + "'")
                If MyReader.Read Then
                    Remedy.richHlpTxt.Text = CStr(MyReader.Item("R_A_H"))
                    Remedy.Label1.Text = CStr(MyReader.Item("R_Q_H"))
                End If
            End If
            executereader("update PalmMaster Set Stts=yes Where ID=950")
            Remedy.cb1.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PalmMaster_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        Try
            ' Any move that is not a minimize puts the form back at the top-left corner and
            ' maximizes it, so the window cannot stay dragged elsewhere or sit at a smaller size.
            If Not Me.WindowState = FormWindowState.Minimized Then
                Me.Location = New Point(0, 0)
                Me.WindowState = FormWindowState.Maximized
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
