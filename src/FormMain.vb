''' <summary>
''' A floating key pad that never takes focus, so each button press is typed into whichever window
''' is active through SendKeys. Each button's Tag holds the keystroke string to send, and one shared
''' click handler forwards it. Load restores the window bounds from resume.dat and fills the grid
''' with box-drawing characters. FormClosing writes the bounds back only when they differ from those
''' set at load, and the check box swaps the grid between two character sets.
''' </summary>
Public Class FormMain
    Private Const WS_EX_NOACTIVATE As Integer = &H8000000
    Protected Overrides ReadOnly Property CreateParams As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            If (Not Me.DesignMode) Then
                ' Clicking a window with this extended style does not activate it, so focus stays
                ' in the target window that SendKeys writes to. The style is left off in design
                ' mode.
                cp.ExStyle = cp.ExStyle Or WS_EX_NOACTIVATE
            End If
            Return cp
        End Get
    End Property

    Private Const RESUME_FILE As String = "resume.dat"

    ''' <summary>
    ''' Bounds as set during Load, kept so FormClosing can skip writing an unchanged resume file.
    ''' </summary>
    Private BootBounds As Rectangle

    ''' <summary>
    ''' Row 0 is the set used at load and row 1 the set used while chkChange is checked. Column i
    ''' belongs to the i-th grid button in the order Load adds them.
    ''' </summary>
    Private KeisenMozi(,) As String =
        {
            {"┌", "┰", "┬", "┐", "┝", "╋", "┿", "┥", "├", "╂", "┼", "┤", "└", "┸", "┴", "┘"},
            {"┏", "┳", "┯", "┓", "┣", "╋", "┿", "┫", "┠", "╂", "┼", "┨", "┗", "┻", "┷", "┛"}
        }

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Mono raises Load again when Shown sets ShowInTaskbar and the handle is recreated.
        If Me.tlpGridPad.Controls.Count > 0 Then Return

        ' This is taken before the resume bounds are applied, so the designed size stays the
        ' minimum.
        Me.MinimumSize = Me.Size '最小サイズを記録時のサイズに指定

        Dim complete As Boolean = False
        If IO.File.Exists(RESUME_FILE) Then
            Try
                Dim buf = IO.File.ReadAllBytes(RESUME_FILE)
                ' The file holds four 32-bit integers at offsets 0, 4, 8 and 12: left, top, width,
                ' height, in the order FormClosing writes them. A file shorter than 16 bytes
                ' throws, shows the message and falls back to the default position.
                Me.Bounds = New Rectangle(
                    BitConverter.ToInt32(buf, 0), BitConverter.ToInt32(buf, 4),
                    BitConverter.ToInt32(buf, 8), BitConverter.ToInt32(buf, 12))
                complete = True
            Catch ex As Exception
                MessageBox.Show("レジュームファイルの入力に失敗しました。" & vbCrLf & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        If Not complete Then
            ' Places the pad in the bottom-right corner of the primary working area; with right
            ' 1920, bottom 1040 and size 300x200 it lands at (1620, 840).
            Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Right, Screen.PrimaryScreen.WorkingArea.Bottom) - Me.Size
        End If
        Me.BootBounds = Me.Bounds

        Dim myI = My.Application.Info
        Me.lblAbout.Text = "Ver. " & myI.Version.ToString
        With Me.ctmAbout.Items
            .AddRange(New System.Windows.Forms.ToolStripItem() {
                New System.Windows.Forms.ToolStripLabel(myI.Title),
                New System.Windows.Forms.ToolStripLabel("Version " & myI.Version.ToString),
                New System.Windows.Forms.ToolStripLabel(myI.Copyright),
                New System.Windows.Forms.ToolStripLabel(myI.CompanyName)
            })
        End With
        myI = Nothing
        With Me.ctmAbout.Items.Item(0)
            .Font = New System.Drawing.Font(.Font.Name, 12.0!, System.Drawing.FontStyle.Bold)
            .Image = Me.Icon.ToBitmap
            .ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        End With

        Dim i As Integer
        Dim sbtn As SympathizeButton
        ' Adds one button per grid cell, and each Tag copies its character so SendButton_Click
        ' sends it literally.
        For i = 0 To tlpGridPad.ColumnCount * tlpGridPad.RowCount - 1
            sbtn = New SympathizeButton
            With sbtn
                .Margin = New Windows.Forms.Padding(0)
                .Dock = DockStyle.Fill
                .Text = KeisenMozi(0, i)
                .Tag = .Text
            End With
            AddHandler sbtn.Click, AddressOf SendButton_Click
            tlpGridPad.Controls.Add(sbtn)
        Next
        With Me.btnEnter
            .Text &= vbCrLf & "↵"
        End With
    End Sub

    Private Sub FormMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.ShowInTaskbar = True
    End Sub

    Private Sub FormMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            ' Bounds are saved only when the user closes the pad or Windows shuts down.
            Case CloseReason.UserClosing, CloseReason.WindowsShutDown
                ' A minimized or maximized pad saves the bounds it returns to when restored.
                Dim rc As Rectangle = If(Me.WindowState = FormWindowState.Normal, Me.Bounds, Me.RestoreBounds)
                If Not Me.BootBounds.Equals(rc) Then
                    Dim lst As New List(Of Byte)
                    lst.AddRange(BitConverter.GetBytes(rc.Left))
                    lst.AddRange(BitConverter.GetBytes(rc.Top))
                    lst.AddRange(BitConverter.GetBytes(rc.Width))
                    lst.AddRange(BitConverter.GetBytes(rc.Height))
                    Try
                        IO.File.WriteAllBytes(RESUME_FILE, lst.ToArray)
                    Catch ex As Exception
                        MessageBox.Show("レジュームファイルの出力に失敗しました。" & vbCrLf & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
        End Select
    End Sub

    Private Sub chkChange_CheckedChanged(sender As Object, e As EventArgs) Handles chkChange.CheckedChanged
        Dim tk As Integer = If(Me.chkChange.Checked, 1, 0)
        Dim i As Integer
        ' Relies on Controls keeping the order Load added them in, so index i matches column i of
        ' KeisenMozi.
        For i = 0 To Me.tlpGridPad.Controls.Count - 1
            With Me.tlpGridPad.Controls.Item(i)
                .Text = KeisenMozi(tk, i)
                .Tag = .Text
            End With
        Next
    End Sub

    Private Sub SendButton_Click(sender As Object, e As EventArgs) Handles btnInsert.Click,
    btnPageUp.Click, btnPageDown.Click, btnHome.Click, btnEnd.Click, btnSingleQuot.Click, btnDoubleSpace.Click,
    btnLeft.Click, btnUp.Click, btnDown.Click, btnRight.Click, btnEnter.Click,
    btnLineVB.Click, btnLineHB.Click, btnLineVS.Click, btnLineHS.Click,
    btnBackSpace.Click, btnDelete.Click, btnTab.Click, btnSpace.Click,
    sbtnLineVB.Click, sbtnLineHB.Click, sbtnLineVS.Click, sbtnLineHS.Click
        ' The sender's Tag must be a String in SendKeys syntax.
        System.Windows.Forms.SendKeys.Send(DirectCast(DirectCast(sender, Button).Tag, String))
    End Sub

    Private Sub lblAbout_Click(sender As Object, e As EventArgs) Handles lblAbout.Click
        ' Opens the About menu at the mouse pointer.
        Me.ctmAbout.Show(Cursor.Position)
    End Sub

End Class
