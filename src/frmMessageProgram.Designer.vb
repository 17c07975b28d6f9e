<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessageProgram
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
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

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessageProgram))
    Me.lblTitle = New System.Windows.Forms.Label()
    Me.lblMessages = New System.Windows.Forms.Label()
    Me.rdoMessage1 = New System.Windows.Forms.RadioButton()
    Me.rdoMessage2 = New System.Windows.Forms.RadioButton()
    Me.rdoMessage3 = New System.Windows.Forms.RadioButton()
    Me.btnRadioButtons = New System.Windows.Forms.Button()
    Me.vsbMessages = New System.Windows.Forms.VScrollBar()
    Me.btnExit = New System.Windows.Forms.Button()
    Me.btnScrollbar = New System.Windows.Forms.Button()
    Me.chkMessage1 = New System.Windows.Forms.CheckBox()
    Me.chkMessage2 = New System.Windows.Forms.CheckBox()
    Me.chkMessage3 = New System.Windows.Forms.CheckBox()
    Me.btnCheckboxes = New System.Windows.Forms.Button()
    Me.btnClear = New System.Windows.Forms.Button()
    Me.lblNum1 = New System.Windows.Forms.Label()
    Me.lblNum3 = New System.Windows.Forms.Label()
    Me.lblMessagesTitle = New System.Windows.Forms.Label()
    Me.mnuMessageProgram = New System.Windows.Forms.MenuStrip()
    Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuButtonA = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuButtonB = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuButtonC = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuSeparator = New System.Windows.Forms.ToolStripSeparator()
    Me.mnuClear = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
    Me.btnRandomMessage = New System.Windows.Forms.Button()
    Me.mnuMessageProgram.SuspendLayout()
    Me.SuspendLayout()
    '
    'lblTitle
    '
    Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTitle.Location = New System.Drawing.Point(31, 30)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Size = New System.Drawing.Size(383, 38)
    Me.lblTitle.TabIndex = 0
    Me.lblTitle.Text = "Welvavel's Message Program"
    '
    'lblMessages
    '
    Me.lblMessages.BackColor = System.Drawing.Color.White
    Me.lblMessages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblMessages.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMessages.Location = New System.Drawing.Point(131, 77)
    Me.lblMessages.Name = "lblMessages"
    Me.lblMessages.Size = New System.Drawing.Size(260, 96)
    Me.lblMessages.TabIndex = 1
    '
    'rdoMessage1
    '
    Me.rdoMessage1.AutoSize = True
    Me.rdoMessage1.Location = New System.Drawing.Point(23, 201)
    Me.rdoMessage1.Name = "rdoMessage1"
    Me.rdoMessage1.Size = New System.Drawing.Size(84, 17)
    Me.rdoMessage1.TabIndex = 2
    Me.rdoMessage1.Text = "Message #1"
    Me.rdoMessage1.UseVisualStyleBackColor = True
    '
    'rdoMessage2
    '
    Me.rdoMessage2.AutoSize = True
    Me.rdoMessage2.Location = New System.Drawing.Point(23, 224)
    Me.rdoMessage2.Name = "rdoMessage2"
    Me.rdoMessage2.Size = New System.Drawing.Size(84, 17)
    Me.rdoMessage2.TabIndex = 3
    Me.rdoMessage2.Text = "Message #2"
    Me.rdoMessage2.UseVisualStyleBackColor = True
    '
    'rdoMessage3
    '
    Me.rdoMessage3.AutoSize = True
    Me.rdoMessage3.Location = New System.Drawing.Point(23, 247)
    Me.rdoMessage3.Name = "rdoMessage3"
    Me.rdoMessage3.Size = New System.Drawing.Size(84, 17)
    Me.rdoMessage3.TabIndex = 4
    Me.rdoMessage3.Text = "Message #3"
    Me.rdoMessage3.UseVisualStyleBackColor = True
    '
    'btnRadioButtons
    '
    Me.btnRadioButtons.Location = New System.Drawing.Point(21, 277)
    Me.btnRadioButtons.Name = "btnRadioButtons"
    Me.btnRadioButtons.Size = New System.Drawing.Size(75, 23)
    Me.btnRadioButtons.TabIndex = 1
    Me.btnRadioButtons.Text = "Button 'A'"
    Me.btnRadioButtons.UseVisualStyleBackColor = True
    '
    'vsbMessages
    '
    Me.vsbMessages.LargeChange = 1
    Me.vsbMessages.Location = New System.Drawing.Point(358, 201)
    Me.vsbMessages.Maximum = 3
    Me.vsbMessages.Minimum = 1
    Me.vsbMessages.Name = "vsbMessages"
    Me.vsbMessages.Size = New System.Drawing.Size(17, 63)
    Me.vsbMessages.TabIndex = 6
    Me.vsbMessages.Value = 1
    '
    'btnExit
    '
    Me.btnExit.Location = New System.Drawing.Point(316, 326)
    Me.btnExit.Name = "btnExit"
    Me.btnExit.Size = New System.Drawing.Size(75, 23)
    Me.btnExit.TabIndex = 0
    Me.btnExit.Text = "Goodbye!"
    Me.btnExit.UseVisualStyleBackColor = True
    '
    'btnScrollbar
    '
    Me.btnScrollbar.Location = New System.Drawing.Point(316, 277)
    Me.btnScrollbar.Name = "btnScrollbar"
    Me.btnScrollbar.Size = New System.Drawing.Size(75, 23)
    Me.btnScrollbar.TabIndex = 3
    Me.btnScrollbar.Text = "Button 'C'"
    Me.btnScrollbar.UseVisualStyleBackColor = True
    '
    'chkMessage1
    '
    Me.chkMessage1.AutoSize = True
    Me.chkMessage1.Location = New System.Drawing.Point(173, 202)
    Me.chkMessage1.Name = "chkMessage1"
    Me.chkMessage1.Size = New System.Drawing.Size(85, 17)
    Me.chkMessage1.TabIndex = 9
    Me.chkMessage1.TabStop = False
    Me.chkMessage1.Text = "Message #1"
    Me.chkMessage1.UseVisualStyleBackColor = True
    '
    'chkMessage2
    '
    Me.chkMessage2.AutoSize = True
    Me.chkMessage2.Location = New System.Drawing.Point(173, 224)
    Me.chkMessage2.Name = "chkMessage2"
    Me.chkMessage2.Size = New System.Drawing.Size(85, 17)
    Me.chkMessage2.TabIndex = 10
    Me.chkMessage2.TabStop = False
    Me.chkMessage2.Text = "Message #2"
    Me.chkMessage2.UseVisualStyleBackColor = True
    '
    'chkMessage3
    '
    Me.chkMessage3.AutoSize = True
    Me.chkMessage3.Location = New System.Drawing.Point(173, 248)
    Me.chkMessage3.Name = "chkMessage3"
    Me.chkMessage3.Size = New System.Drawing.Size(85, 17)
    Me.chkMessage3.TabIndex = 11
    Me.chkMessage3.TabStop = False
    Me.chkMessage3.Text = "Message #3"
    Me.chkMessage3.UseVisualStyleBackColor = True
    '
    'btnCheckboxes
    '
    Me.btnCheckboxes.Location = New System.Drawing.Point(171, 277)
    Me.btnCheckboxes.Name = "btnCheckboxes"
    Me.btnCheckboxes.Size = New System.Drawing.Size(75, 23)
    Me.btnCheckboxes.TabIndex = 2
    Me.btnCheckboxes.Text = "Button 'B'"
    Me.btnCheckboxes.UseVisualStyleBackColor = True
    '
    'btnClear
    '
    Me.btnClear.Location = New System.Drawing.Point(171, 326)
    Me.btnClear.Name = "btnClear"
    Me.btnClear.Size = New System.Drawing.Size(75, 23)
    Me.btnClear.TabIndex = 5
    Me.btnClear.Text = "Clear All"
    Me.btnClear.UseVisualStyleBackColor = True
    '
    'lblNum1
    '
    Me.lblNum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblNum1.Location = New System.Drawing.Point(325, 197)
    Me.lblNum1.Name = "lblNum1"
    Me.lblNum1.Size = New System.Drawing.Size(24, 35)
    Me.lblNum1.TabIndex = 14
    Me.lblNum1.Text = "1"
    '
    'lblNum3
    '
    Me.lblNum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblNum3.Location = New System.Drawing.Point(325, 241)
    Me.lblNum3.Name = "lblNum3"
    Me.lblNum3.Size = New System.Drawing.Size(24, 35)
    Me.lblNum3.TabIndex = 15
    Me.lblNum3.Text = "3"
    '
    'lblMessagesTitle
    '
    Me.lblMessagesTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMessagesTitle.Location = New System.Drawing.Point(13, 106)
    Me.lblMessagesTitle.Name = "lblMessagesTitle"
    Me.lblMessagesTitle.Size = New System.Drawing.Size(118, 35)
    Me.lblMessagesTitle.TabIndex = 16
    Me.lblMessagesTitle.Text = "Messages:"
    '
    'mnuMessageProgram
    '
    Me.mnuMessageProgram.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuHelp})
    Me.mnuMessageProgram.Location = New System.Drawing.Point(0, 0)
    Me.mnuMessageProgram.Name = "mnuMessageProgram"
    Me.mnuMessageProgram.Size = New System.Drawing.Size(412, 24)
    Me.mnuMessageProgram.TabIndex = 17
    Me.mnuMessageProgram.Text = "MenuStrip1"
    '
    'mnuFile
    '
    Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuButtonA, Me.mnuButtonB, Me.mnuButtonC, Me.mnuSeparator, Me.mnuClear, Me.mnuExit})
    Me.mnuFile.Name = "mnuFile"
    Me.mnuFile.Size = New System.Drawing.Size(37, 20)
    Me.mnuFile.Text = "File"
    '
    'mnuButtonA
    '
    Me.mnuButtonA.Name = "mnuButtonA"
    Me.mnuButtonA.Size = New System.Drawing.Size(143, 22)
    Me.mnuButtonA.Text = "Button 'A'"
    '
    'mnuButtonB
    '
    Me.mnuButtonB.Name = "mnuButtonB"
    Me.mnuButtonB.Size = New System.Drawing.Size(143, 22)
    Me.mnuButtonB.Text = "Button 'B'"
    '
    'mnuButtonC
    '
    Me.mnuButtonC.Name = "mnuButtonC"
    Me.mnuButtonC.Size = New System.Drawing.Size(143, 22)
    Me.mnuButtonC.Text = "Button 'C'"
    '
    'mnuSeparator
    '
    Me.mnuSeparator.Name = "mnuSeparator"
    Me.mnuSeparator.Size = New System.Drawing.Size(140, 6)
    '
    'mnuClear
    '
    Me.mnuClear.Name = "mnuClear"
    Me.mnuClear.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
    Me.mnuClear.Size = New System.Drawing.Size(143, 22)
    Me.mnuClear.Text = "Clear"
    '
    'mnuExit
    '
    Me.mnuExit.Name = "mnuExit"
    Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
    Me.mnuExit.Size = New System.Drawing.Size(143, 22)
    Me.mnuExit.Text = "Exit"
    '
    'mnuHelp
    '
    Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
    Me.mnuHelp.Name = "mnuHelp"
    Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
    Me.mnuHelp.Text = "Help"
    '
    'mnuAbout
    '
    Me.mnuAbout.Name = "mnuAbout"
    Me.mnuAbout.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
    Me.mnuAbout.Size = New System.Drawing.Size(149, 22)
    Me.mnuAbout.Text = "About"
    '
    'btnRandomMessage
    '
    Me.btnRandomMessage.Location = New System.Drawing.Point(23, 326)
    Me.btnRandomMessage.Name = "btnRandomMessage"
    Me.btnRandomMessage.Size = New System.Drawing.Size(75, 23)
    Me.btnRandomMessage.TabIndex = 4
    Me.btnRandomMessage.Text = "Random"
    Me.btnRandomMessage.UseVisualStyleBackColor = True
    '
    'frmMessageProgram
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Lime
    Me.ClientSize = New System.Drawing.Size(412, 365)
    Me.Controls.Add(Me.btnRandomMessage)
    Me.Controls.Add(Me.lblMessagesTitle)
    Me.Controls.Add(Me.lblNum3)
    Me.Controls.Add(Me.lblNum1)
    Me.Controls.Add(Me.btnClear)
    Me.Controls.Add(Me.btnCheckboxes)
    Me.Controls.Add(Me.chkMessage3)
    Me.Controls.Add(Me.chkMessage2)
    Me.Controls.Add(Me.chkMessage1)
    Me.Controls.Add(Me.btnScrollbar)
    Me.Controls.Add(Me.btnExit)
    Me.Controls.Add(Me.vsbMessages)
    Me.Controls.Add(Me.btnRadioButtons)
    Me.Controls.Add(Me.rdoMessage3)
    Me.Controls.Add(Me.rdoMessage2)
    Me.Controls.Add(Me.rdoMessage1)
    Me.Controls.Add(Me.lblMessages)
    Me.Controls.Add(Me.lblTitle)
    Me.Controls.Add(Me.mnuMessageProgram)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MainMenuStrip = Me.mnuMessageProgram
    Me.MaximizeBox = False
    Me.Name = "frmMessageProgram"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Welvavel's Awesome Message Program"
    Me.mnuMessageProgram.ResumeLayout(False)
    Me.mnuMessageProgram.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents lblTitle As System.Windows.Forms.Label
  Friend WithEvents lblMessages As System.Windows.Forms.Label
  Friend WithEvents rdoMessage1 As System.Windows.Forms.RadioButton
  Friend WithEvents rdoMessage2 As System.Windows.Forms.RadioButton
  Friend WithEvents rdoMessage3 As System.Windows.Forms.RadioButton
  Friend WithEvents btnRadioButtons As System.Windows.Forms.Button
  Friend WithEvents vsbMessages As System.Windows.Forms.VScrollBar
  Friend WithEvents btnExit As System.Windows.Forms.Button
  Friend WithEvents btnScrollbar As System.Windows.Forms.Button
  Friend WithEvents chkMessage1 As System.Windows.Forms.CheckBox
  Friend WithEvents chkMessage2 As System.Windows.Forms.CheckBox
  Friend WithEvents chkMessage3 As System.Windows.Forms.CheckBox
  Friend WithEvents btnCheckboxes As System.Windows.Forms.Button
  Friend WithEvents btnClear As System.Windows.Forms.Button
  Friend WithEvents lblNum1 As System.Windows.Forms.Label
  Friend WithEvents lblNum3 As System.Windows.Forms.Label
  Friend WithEvents lblMessagesTitle As System.Windows.Forms.Label
  Friend WithEvents mnuMessageProgram As System.Windows.Forms.MenuStrip
  Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mnuButtonA As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mnuButtonB As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mnuButtonC As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mnuSeparator As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents mnuClear As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents btnRandomMessage As System.Windows.Forms.Button

End Class
