''' <summary>
''' Runs FormMain as the program does, in a temporary current directory, since resume.dat is
''' relative to it. Windows Forms wants one thread, so all tests stay in this one class.
''' </summary>
Public Class FormMainTests
    Implements IDisposable

    ''' <summary>
    ''' The sixteen grid characters in row order, four per row, as GridTags should return them while
    ''' chkChange is unchecked; BOLD_SET is what it should return while checked.
    ''' </summary>
    Private Const THIN_SET As String = "┌┰┬┐┝╋┿┥├╂┼┤└┸┴┘"
    Private Const BOLD_SET As String = "┏┳┯┓┣╋┿┫┠╂┼┨┗┻┷┛"

    ''' <summary>
    ''' Each test class instance gets its own random folder, so a resume.dat written by one test is
    ''' never read by another.
    ''' </summary>
    Private ReadOnly WorkDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(WorkDir)
        Environment.CurrentDirectory = WorkDir
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The current directory is moved off WorkDir before the delete, because Windows refuses to
        ' delete a folder that is a process's current directory.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        IO.Directory.Delete(WorkDir, True)
    End Sub

    Private Shared Function ShowPad() As FormMain
        Dim f As New FormMain
        f.Show()
        ' DoEvents lets the form's pending load and show messages run, so its position and buttons
        ' are settled before a test asserts on them.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Pumps messages until the condition holds or two seconds pass.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(2)
        ' The condition is checked before the deadline, so a condition that already holds returns
        ' at once. On timeout the loop returns silently, and the caller's next assertion reports
        ' the failure.
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' The grid's characters in cell order, read from each button's Tag.
    ''' </summary>
    Private Shared Function GridTags(f As FormMain) As String
        Dim cells(15) As String
        For Each c As Control In f.tlpGridPad.Controls
            Dim pos = f.tlpGridPad.GetPositionFromControl(c)
            ' Each cell's index is Row * 4 + Column, so row 2, column 1 is index 9. A button's
            ' caption must equal its Tag.
            Assert.Equal(c.Text, c.Tag)
            cells(pos.Row * 4 + pos.Column) = CStr(c.Tag)
        Next
        Return String.Concat(cells)
    End Function

    Private Shared Function CornerOf(f As FormMain) As Point
        Dim area = Screen.PrimaryScreen.WorkingArea
        ' The expected start point places the pad's bottom-right corner exactly on the working
        ' area's bottom-right corner, which leaves out the taskbar.
        Return New Point(area.Right - f.Width, area.Bottom - f.Height)
    End Function

    <Fact>
    Public Sub StartsAtBottomRightOfWorkingArea()
        Using f = ShowPad()
            Assert.Equal(CornerOf(f), f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub ResumeFileKeepsMovedBoundsOnly()
        Using f = ShowPad()
            ' A pad that was shown and closed without being moved must leave no resume.dat behind.
            f.Close()
        End Using
        Assert.False(IO.File.Exists("resume.dat"))

        Dim moved As Rectangle
        Using f = ShowPad()
            f.Bounds = New Rectangle(100, 50, f.Width + 20, f.Height + 10)
            moved = f.Bounds
            f.Close()
        End Using
        ' Moving and resizing the pad writes a fixed 16-byte resume file.
        Assert.Equal(16, IO.File.ReadAllBytes("resume.dat").Length)
        Using f = ShowPad()
            Assert.Equal(moved, f.Bounds)
            f.WindowState = FormWindowState.Maximized
            ' Waiting until the width grows confirms the maximize took effect before Close. The
            ' next pad must still get the moved bounds, not the maximized size.
            WaitFor(Function() f.Width > moved.Width)
            f.Close()
        End Using
        Using f = ShowPad()
            Assert.Equal(moved, f.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub ShortResumeFileShowsErrorAndFallsBackToCorner()
        ' The file is twelve zero bytes, shorter than the 16 a valid file holds.
        IO.File.WriteAllBytes("resume.dat", New Byte(11) {})
        Dim closed As New List(Of String)
        ' ShowPad blocks while the error form is open. This timer ticks on the same thread inside
        ' that modal loop, closes every form that is not a FormMain, and records each one's title.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick,
                Sub()
                    For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If Not TypeOf frm Is FormMain Then
                            closed.Add(frm.Text)
                            frm.Close()
                        End If
                    Next
                End Sub
            t.Start()
            Using f = ShowPad()
                t.Stop()
                ' Exactly one extra form, with this title, must appear, and after it the pad falls
                ' back to the default corner.
                Assert.Equal({"罫助さん"}, closed)
                Assert.Equal(CornerOf(f), f.Location)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ButtonsCarryTheThinSetAndSideLines()
        Using f = ShowPad()
            Assert.Equal(16, f.tlpGridPad.Controls.Count)
            Assert.Equal(THIN_SET, GridTags(f))
            Assert.Equal({"━", "┃", "│", "─"},
                         {f.sbtnLineVB.Tag, f.sbtnLineHB.Tag, f.sbtnLineVS.Tag, f.sbtnLineHS.Tag})
        End Using
    End Sub

    <Fact>
    Public Sub ChangeSwitchesToBoldAndBack()
        Using f = ShowPad()
            f.chkChange.Checked = True
            Assert.Equal(BOLD_SET, GridTags(f))
            f.chkChange.Checked = False
            Assert.Equal(THIN_SET, GridTags(f))
        End Using
    End Sub

    <Fact>
    Public Sub KeysReachTheActiveWindow()
        Using f = ShowPad()
            Using target As New Form
                ' AcceptsReturn and AcceptsTab make Enter and Tab reach KeyDown instead of being
                ' taken for dialog navigation.
                Dim box As New TextBox With {.Multiline = True, .AcceptsReturn = True, .AcceptsTab = True}
                Dim received As New List(Of Keys)
                AddHandler box.KeyDown,
                    Sub(s, e)
                        ' The lone Shift press is skipped, so Space sent with Shift held is
                        ' recorded as the single entry Shift Or Space.
                        If e.KeyCode <> Keys.ShiftKey Then received.Add(e.KeyData)
                    End Sub
                target.Controls.Add(box)
                target.Show()
                target.Activate()
                box.Focus()
                ' The pad's buttons send keys to whichever window is active, so target must be
                ' active before any click.
                WaitFor(Function() Form.ActiveForm Is target)
                For Each btn In {f.btnEnter, f.btnTab, f.btnBackSpace, f.btnSpace}
                    btn.PerformClick()
                Next
                ' The keystrokes arrive through the message queue after the clicks return, so they
                ' are pumped in before the check.
                WaitFor(Function() received.Count >= 4)
                Assert.Equal({Keys.Enter, Keys.Tab, Keys.Back, Keys.Shift Or Keys.Space}, received.ToArray)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsVersionAndInfo()
        Using f = ShowPad()
            Dim ver = GetType(FormMain).Assembly.GetName().Version.ToString
            Assert.Equal("Ver. " & ver, f.lblAbout.Text)
            Dim items = f.ctmAbout.Items.Cast(Of ToolStripItem).ToList()
            ' The third item's text must be empty and the first must be bold.
            Assert.Equal({"MrRule", "Version " & ver, "", "MrRule"}, items.Select(Function(i) i.Text))
            Assert.True(items(0).Font.Bold)
        End Using
    End Sub
End Class
