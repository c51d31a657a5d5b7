''' <summary>
''' Runs FormMain as the program does, in a temporary current directory, since resume.dat is
''' relative to it. Windows Forms wants one thread, so all tests stay in this one class.
''' </summary>
Public Class FormMainTests
    Implements IDisposable

    Private ReadOnly WorkDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(WorkDir)
        Environment.CurrentDirectory = WorkDir
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        IO.Directory.Delete(WorkDir, True)
    End Sub

    Private Shared Function ShowPad() As FormMain
        Dim f As New FormMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub StartsAtBottomRightOfWorkingArea()
        Using f = ShowPad()
            Dim area = Screen.PrimaryScreen.WorkingArea
            Assert.Equal(New Point(area.Right - f.Width, area.Bottom - f.Height), f.Location)
        End Using
    End Sub
End Class
