' Blocks closing until the form is clicked, which also moves the buttons; the buttons close the
' form or run Notepad or cmd maximized.
Option Strict On

Public Class Form1
    ''' <summary>
    ''' Starts False, so any close, even from the exit button, is cancelled until a mouse-down.
    ''' </summary>
    Dim canClose As Boolean
    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        canClose = False
        knopExit_b.Location = New Point(384, 9)
        knopSend_b.Location = New Point(266, 9)
        knopStop_b.Location = New Point(302, 9)
        canClose = True
    End Sub

    Private Sub knopExit_b_Click(sender As Object, e As EventArgs) Handles knopExit_b.Click
        Me.Close()
    End Sub

    Private Sub knopSend_b_Click(sender As Object, e As EventArgs) Handles knopSend_b.Click

        ' Wait is True, so the form freezes until Notepad exits.
        Shell("notepad", AppWinStyle.MaximizedFocus, True)

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If canClose = False Then
            e.Cancel = True
            Return

        End If

    End Sub

    Private Sub knopStop_b_Click(sender As Object, e As EventArgs) Handles knopStop_b.Click
        Shell("cmd", AppWinStyle.MaximizedFocus, True)
    End Sub
End Class
