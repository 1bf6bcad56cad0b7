' Mono's Windows Forms is single-threaded: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StickyNotesTests

    ' Reaches the protected start-up step that My.Application runs.
    Private Class TrayApplication
        Inherits Global.Sticky_Notes.My.MyApplication

        ''' <summary>
        ''' Calling the start-up step directly builds the main form without running the application
        ''' or its message loop, so the test drives the form itself.
        ''' </summary>
        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Notes are found through Application.OpenForms, so a note one test leaves open is counted by
    ''' later tests; the assembly attribute keeps the tests from running at once.
    ''' </summary>
    Private Shared Function OpenNotes() As Form1()
        Return Application.OpenForms.OfType(Of Form1)().ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTheTrayIconWithItsMenu()
        Using main = DirectCast(New TrayApplication().CreatedMainForm(), Form2)
            main.Show()
            Application.DoEvents()
            ' The tray form is expected to stay hidden even after Show, leaving only the tray icon
            ' on screen.
            Assert.False(main.Visible)
            Assert.True(main.NotifyIcon1.Visible)
            Assert.NotNull(main.NotifyIcon1.Icon)
            Assert.Same(main.ContextMenuStrip1, main.NotifyIcon1.ContextMenuStrip)
            Assert.Equal({"Add New Note", "Exit"}, main.ContextMenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AddNewNoteOpensANoteTitledWithTheTimeItWasOpened()
        Using tray As New Form2()
            ' The title is parsed back from text, which may drop fractions of a second, so
            ' starting one second early keeps a note opened in the same second within range.
            Dim before = Date.Now.AddSeconds(-1)
            tray.AddNewNotesToolStripMenuItem.PerformClick()
            Dim note = OpenNotes().Single()
            Try
                Assert.InRange(Date.Parse(note.Text), before, Date.Now)
            Finally
                ' Closing the note in Finally keeps a failed assertion from leaving it open, where
                ' it would break the Single and count checks of other tests.
                note.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NoteTextBoxFollowsTheWindowSize()
        Using note As New Form1()
            note.Show()
            ' Resizing after Show checks that the text box follows later size changes: a 400 by
            ' 320 window expects a 400 by 320 text box.
            note.Size = New Drawing.Size(400, 320)
            Assert.Equal(note.Size, note.TextBox1.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesEveryNoteAndTakesTheTrayIconDown()
        Using tray As New Form2()
            tray.AddNewNotesToolStripMenuItem.PerformClick()
            tray.AddNewNotesToolStripMenuItem.PerformClick()
            ' Two clicks give two separate notes, so Exit has to close every one, not only the
            ' last.
            Assert.Equal(2, OpenNotes().Length)
            tray.ExitToolStripMenuItem.PerformClick()
            Assert.Empty(OpenNotes())
            Assert.False(tray.NotifyIcon1.Visible)
        End Using
    End Sub
End Class
