''' <summary>
''' Runs the program from the tray: once shown, the window hides itself and NotifyIcon1 shows a
''' balloon pointing to its right-click menu. Each Add New Notes click opens a separate new Form1
''' note. Exit hides the tray icon before calling Application.Exit so the icon does not linger.
''' </summary>
Public Class Form2

    Private Sub Form2_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Hide Form Completly
        Me.Hide()

        NotifyIcon1.ShowBalloonTip(30, "I'm Right here!", "I represent Simple notes." + vbNewLine + "Right click me options.", ToolTipIcon.Info)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        NotifyIcon1.Visible = False
        Application.Exit()
    End Sub

    Private Sub AddNewNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewNotesToolStripMenuItem.Click
        Dim newnote As New Form1
        newnote.Show()
    End Sub

    Private Sub HideNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
