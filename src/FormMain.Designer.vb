<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class FormMain
    Inherits System.Windows.Forms.Form
    '''<summary>
    '''Requires a public constructor for DLL available external to this assembly.
    '''</summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form は dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.tlpRulePad = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpGridPad = New System.Windows.Forms.TableLayoutPanel()
        Me.sbtnLineVB = New MrRule.SympathizeButton()
        Me.sbtnLineHS = New MrRule.SympathizeButton()
        Me.sbtnLineHB = New MrRule.SympathizeButton()
        Me.sbtnLineVS = New MrRule.SympathizeButton()
        Me.btnBackSpace = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnTab = New System.Windows.Forms.Button()
        Me.btnSpace = New System.Windows.Forms.Button()
        Me.tlpKeyPad = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpAction = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnLeft = New System.Windows.Forms.Button()
        Me.btnRight = New System.Windows.Forms.Button()
        Me.btnDoubleSpace = New System.Windows.Forms.Button()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.btnPageDown = New System.Windows.Forms.Button()
        Me.btnHome = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnPageUp = New System.Windows.Forms.Button()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.btnSingleQuot = New System.Windows.Forms.Button()
        Me.chkChange = New System.Windows.Forms.CheckBox()
        Me.lblAbout = New System.Windows.Forms.Label()
        Me.ctmAbout = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tlpRulePad.SuspendLayout()
        Me.tlpKeyPad.SuspendLayout()
        Me.tlpAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpRulePad
        '
        Me.tlpRulePad.ColumnCount = 3
        Me.tlpRulePad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.tlpRulePad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.0!))
        Me.tlpRulePad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.tlpRulePad.Controls.Add(Me.tlpGridPad, 1, 1)
        Me.tlpRulePad.Controls.Add(Me.sbtnLineVB, 1, 0)
        Me.tlpRulePad.Controls.Add(Me.sbtnLineHS, 1, 2)
        Me.tlpRulePad.Controls.Add(Me.sbtnLineHB, 0, 1)
        Me.tlpRulePad.Controls.Add(Me.sbtnLineVS, 2, 1)
        Me.tlpRulePad.Controls.Add(Me.btnBackSpace, 0, 0)
        Me.tlpRulePad.Controls.Add(Me.btnDelete, 2, 0)
        Me.tlpRulePad.Controls.Add(Me.btnTab, 0, 2)
        Me.tlpRulePad.Controls.Add(Me.btnSpace, 2, 2)
        Me.tlpRulePad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpRulePad.Location = New System.Drawing.Point(0, 35)
        Me.tlpRulePad.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpRulePad.Name = "tlpRulePad"
        Me.tlpRulePad.RowCount = 3
        Me.tlpRulePad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.tlpRulePad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 64.0!))
        Me.tlpRulePad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.tlpRulePad.Size = New System.Drawing.Size(218, 217)
        Me.tlpRulePad.TabIndex = 1
        '
        'tlpGridPad
        '
        Me.tlpGridPad.ColumnCount = 4
        Me.tlpGridPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGridPad.Location = New System.Drawing.Point(39, 39)
        Me.tlpGridPad.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpGridPad.Name = "tlpGridPad"
        Me.tlpGridPad.RowCount = 4
        Me.tlpGridPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpGridPad.Size = New System.Drawing.Size(139, 138)
        Me.tlpGridPad.TabIndex = 4
        '
        'sbtnLineVB
        '
        Me.sbtnLineVB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sbtnLineVB.Font = New System.Drawing.Font("MS UI Gothic", 23.4!)
        Me.sbtnLineVB.Location = New System.Drawing.Point(39, 0)
        Me.sbtnLineVB.Margin = New System.Windows.Forms.Padding(0)
        Me.sbtnLineVB.Name = "sbtnLineVB"
        Me.sbtnLineVB.Size = New System.Drawing.Size(139, 39)
        Me.sbtnLineVB.TabIndex = 1
        Me.sbtnLineVB.Tag = "━"
        Me.sbtnLineVB.Text = "━"
        Me.sbtnLineVB.UseVisualStyleBackColor = True
        '
        'sbtnLineHS
        '
        Me.sbtnLineHS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sbtnLineHS.Font = New System.Drawing.Font("MS UI Gothic", 24.0!)
        Me.sbtnLineHS.Location = New System.Drawing.Point(39, 177)
        Me.sbtnLineHS.Margin = New System.Windows.Forms.Padding(0)
        Me.sbtnLineHS.Name = "sbtnLineHS"
        Me.sbtnLineHS.Size = New System.Drawing.Size(139, 40)
        Me.sbtnLineHS.TabIndex = 3
        Me.sbtnLineHS.Tag = "─"
        Me.sbtnLineHS.Text = "─"
        Me.sbtnLineHS.UseVisualStyleBackColor = True
        '
        'sbtnLineHB
        '
        Me.sbtnLineHB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sbtnLineHB.Font = New System.Drawing.Font("MS UI Gothic", 23.4!)
        Me.sbtnLineHB.Location = New System.Drawing.Point(0, 39)
        Me.sbtnLineHB.Margin = New System.Windows.Forms.Padding(0)
        Me.sbtnLineHB.Name = "sbtnLineHB"
        Me.sbtnLineHB.Size = New System.Drawing.Size(39, 138)
        Me.sbtnLineHB.TabIndex = 0
        Me.sbtnLineHB.Tag = "┃"
        Me.sbtnLineHB.Text = "┃"
        Me.sbtnLineHB.UseVisualStyleBackColor = True
        '
        'sbtnLineVS
        '
        Me.sbtnLineVS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sbtnLineVS.Font = New System.Drawing.Font("MS UI Gothic", 24.0!)
        Me.sbtnLineVS.Location = New System.Drawing.Point(178, 39)
        Me.sbtnLineVS.Margin = New System.Windows.Forms.Padding(0)
        Me.sbtnLineVS.Name = "sbtnLineVS"
        Me.sbtnLineVS.Size = New System.Drawing.Size(40, 138)
        Me.sbtnLineVS.TabIndex = 2
        Me.sbtnLineVS.Tag = "│"
        Me.sbtnLineVS.Text = "│"
        Me.sbtnLineVS.UseVisualStyleBackColor = True
        '
        'btnBackSpace
        '
        Me.btnBackSpace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBackSpace.Location = New System.Drawing.Point(3, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.Size = New System.Drawing.Size(33, 33)
        Me.btnBackSpace.TabIndex = 5
        Me.btnBackSpace.Tag = "{BACKSPACE}"
        Me.btnBackSpace.Text = "BS"
        Me.btnBackSpace.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(181, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(34, 33)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Tag = "{DELETE}"
        Me.btnDelete.Text = "Del"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnTab
        '
        Me.btnTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTab.Location = New System.Drawing.Point(3, 180)
        Me.btnTab.Name = "btnTab"
        Me.btnTab.Size = New System.Drawing.Size(33, 34)
        Me.btnTab.TabIndex = 7
        Me.btnTab.Tag = "{TAB}"
        Me.btnTab.Text = "Tab"
        Me.btnTab.UseVisualStyleBackColor = True
        '
        'btnSpace
        '
        Me.btnSpace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSpace.Location = New System.Drawing.Point(181, 180)
        Me.btnSpace.Name = "btnSpace"
        Me.btnSpace.Size = New System.Drawing.Size(34, 34)
        Me.btnSpace.TabIndex = 8
        Me.btnSpace.Tag = "+ "
        Me.btnSpace.Text = "Sp"
        Me.btnSpace.UseVisualStyleBackColor = True
        '
        'tlpKeyPad
        '
        Me.tlpKeyPad.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpKeyPad.ColumnCount = 3
        Me.tlpKeyPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.tlpKeyPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.tlpKeyPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpKeyPad.Controls.Add(Me.tlpRulePad, 0, 2)
        Me.tlpKeyPad.Controls.Add(Me.tlpAction, 2, 2)
        Me.tlpKeyPad.Controls.Add(Me.chkChange, 0, 0)
        Me.tlpKeyPad.Controls.Add(Me.lblAbout, 2, 0)
        Me.tlpKeyPad.Location = New System.Drawing.Point(12, 12)
        Me.tlpKeyPad.Name = "tlpKeyPad"
        Me.tlpKeyPad.RowCount = 3
        Me.tlpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tlpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.tlpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpKeyPad.Size = New System.Drawing.Size(370, 252)
        Me.tlpKeyPad.TabIndex = 0
        '
        'tlpAction
        '
        Me.tlpAction.ColumnCount = 3
        Me.tlpAction.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpAction.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpAction.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpAction.Controls.Add(Me.btnDown, 1, 3)
        Me.tlpAction.Controls.Add(Me.btnLeft, 0, 3)
        Me.tlpAction.Controls.Add(Me.btnRight, 2, 3)
        Me.tlpAction.Controls.Add(Me.btnDoubleSpace, 0, 1)
        Me.tlpAction.Controls.Add(Me.btnInsert, 1, 0)
        Me.tlpAction.Controls.Add(Me.btnPageDown, 2, 1)
        Me.tlpAction.Controls.Add(Me.btnHome, 0, 2)
        Me.tlpAction.Controls.Add(Me.btnUp, 1, 2)
        Me.tlpAction.Controls.Add(Me.btnPageUp, 2, 0)
        Me.tlpAction.Controls.Add(Me.btnEnter, 1, 1)
        Me.tlpAction.Controls.Add(Me.btnEnd, 2, 2)
        Me.tlpAction.Controls.Add(Me.btnSingleQuot, 0, 0)
        Me.tlpAction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAction.Location = New System.Drawing.Point(224, 35)
        Me.tlpAction.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpAction.Name = "tlpAction"
        Me.tlpAction.RowCount = 4
        Me.tlpAction.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpAction.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpAction.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpAction.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpAction.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAction.Size = New System.Drawing.Size(146, 217)
        Me.tlpAction.TabIndex = 2
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Location = New System.Drawing.Point(51, 165)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(42, 49)
        Me.btnDown.TabIndex = 11
        Me.btnDown.Tag = "{DOWN}"
        Me.btnDown.Text = "↓"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnLeft
        '
        Me.btnLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLeft.Location = New System.Drawing.Point(3, 165)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(42, 49)
        Me.btnLeft.TabIndex = 8
        Me.btnLeft.Tag = "{LEFT}"
        Me.btnLeft.Text = "←"
        Me.btnLeft.UseVisualStyleBackColor = True
        '
        'btnRight
        '
        Me.btnRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRight.Location = New System.Drawing.Point(99, 165)
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(44, 49)
        Me.btnRight.TabIndex = 9
        Me.btnRight.Tag = "{RIGHT}"
        Me.btnRight.Text = "→"
        Me.btnRight.UseVisualStyleBackColor = True
        '
        'btnDoubleSpace
        '
        Me.btnDoubleSpace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDoubleSpace.Location = New System.Drawing.Point(3, 57)
        Me.btnDoubleSpace.Name = "btnDoubleSpace"
        Me.btnDoubleSpace.Size = New System.Drawing.Size(42, 48)
        Me.btnDoubleSpace.TabIndex = 0
        Me.btnDoubleSpace.Tag = "+ + "
        Me.btnDoubleSpace.Text = "2Sp"
        Me.btnDoubleSpace.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnInsert.Location = New System.Drawing.Point(51, 3)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(42, 48)
        Me.btnInsert.TabIndex = 3
        Me.btnInsert.Tag = "{INSERT}"
        Me.btnInsert.Text = "Ins"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'btnPageDown
        '
        Me.btnPageDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPageDown.Location = New System.Drawing.Point(99, 57)
        Me.btnPageDown.Name = "btnPageDown"
        Me.btnPageDown.Size = New System.Drawing.Size(44, 48)
        Me.btnPageDown.TabIndex = 5
        Me.btnPageDown.Tag = "{PGDN}"
        Me.btnPageDown.Text = "Page" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Down"
        Me.btnPageDown.UseVisualStyleBackColor = True
        '
        'btnHome
        '
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHome.Location = New System.Drawing.Point(3, 111)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(42, 48)
        Me.btnHome.TabIndex = 6
        Me.btnHome.Tag = "{HOME}"
        Me.btnHome.Text = "Home"
        Me.btnHome.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Location = New System.Drawing.Point(51, 111)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(42, 48)
        Me.btnUp.TabIndex = 10
        Me.btnUp.Tag = "{UP}"
        Me.btnUp.Text = "↑"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnPageUp
        '
        Me.btnPageUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPageUp.Location = New System.Drawing.Point(99, 3)
        Me.btnPageUp.Name = "btnPageUp"
        Me.btnPageUp.Size = New System.Drawing.Size(44, 48)
        Me.btnPageUp.TabIndex = 4
        Me.btnPageUp.Tag = "{PGUP}"
        Me.btnPageUp.Text = "Page" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Up"
        Me.btnPageUp.UseVisualStyleBackColor = True
        '
        'btnEnter
        '
        Me.btnEnter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEnter.Location = New System.Drawing.Point(51, 57)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(42, 48)
        Me.btnEnter.TabIndex = 1
        Me.btnEnter.Tag = "{ENTER}"
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEnd.Location = New System.Drawing.Point(99, 111)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(44, 48)
        Me.btnEnd.TabIndex = 7
        Me.btnEnd.Tag = "{END}"
        Me.btnEnd.Text = "End"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnSingleQuot
        '
        Me.btnSingleQuot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSingleQuot.Location = New System.Drawing.Point(3, 3)
        Me.btnSingleQuot.Name = "btnSingleQuot"
        Me.btnSingleQuot.Size = New System.Drawing.Size(42, 48)
        Me.btnSingleQuot.TabIndex = 2
        Me.btnSingleQuot.Tag = "'"
        Me.btnSingleQuot.Text = "'"
        Me.btnSingleQuot.UseVisualStyleBackColor = True
        '
        'chkChange
        '
        Me.chkChange.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkChange.AutoSize = True
        Me.chkChange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkChange.Location = New System.Drawing.Point(0, 0)
        Me.chkChange.Margin = New System.Windows.Forms.Padding(0)
        Me.chkChange.Name = "chkChange"
        Me.chkChange.Size = New System.Drawing.Size(218, 29)
        Me.chkChange.TabIndex = 0
        Me.chkChange.Text = "太⇔細"
        Me.chkChange.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkChange.UseVisualStyleBackColor = True
        '
        'lblAbout
        '
        Me.lblAbout.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblAbout.AutoSize = True
        Me.lblAbout.ContextMenuStrip = Me.ctmAbout
        Me.lblAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAbout.Location = New System.Drawing.Point(320, 8)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(47, 12)
        Me.lblAbout.TabIndex = 3
        Me.lblAbout.Text = "lblAbout"
        '
        'ctmAbout
        '
        Me.ctmAbout.Name = "ctmAbout"
        Me.ctmAbout.ShowImageMargin = False
        Me.ctmAbout.Size = New System.Drawing.Size(36, 4)
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 276)
        Me.Controls.Add(Me.tlpKeyPad)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "罫助さん"
        Me.TopMost = True
        Me.tlpRulePad.ResumeLayout(False)
        Me.tlpKeyPad.ResumeLayout(False)
        Me.tlpKeyPad.PerformLayout()
        Me.tlpAction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpRulePad As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpGridPad As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnLineVB As System.Windows.Forms.Button
    Friend WithEvents btnLineHS As System.Windows.Forms.Button
    Friend WithEvents btnLineHB As System.Windows.Forms.Button
    Friend WithEvents btnLineVS As System.Windows.Forms.Button
    Friend WithEvents btnBackSpace As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnTab As System.Windows.Forms.Button
    Friend WithEvents btnSpace As System.Windows.Forms.Button
    Friend WithEvents tlpKeyPad As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpAction As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents btnPageDown As System.Windows.Forms.Button
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents btnPageUp As System.Windows.Forms.Button
    Friend WithEvents btnLeft As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnRight As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents chkChange As System.Windows.Forms.CheckBox
    Friend WithEvents btnDoubleSpace As System.Windows.Forms.Button
    Friend WithEvents btnSingleQuot As System.Windows.Forms.Button
    Friend WithEvents ctmAbout As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents lblAbout As System.Windows.Forms.Label
    Friend WithEvents sbtnLineVB As MrRule.SympathizeButton
    Friend WithEvents sbtnLineHS As MrRule.SympathizeButton
    Friend WithEvents sbtnLineHB As MrRule.SympathizeButton
    Friend WithEvents sbtnLineVS As MrRule.SympathizeButton
End Class
