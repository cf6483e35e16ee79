<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container
        Me.btnGroupA = New System.Windows.Forms.Button
        Me.btnGroupE = New System.Windows.Forms.Button
        Me.btnGroupI = New System.Windows.Forms.Button
        Me.btnGroupO = New System.Windows.Forms.Button
        Me.btnGroupU = New System.Windows.Forms.Button
        Me.btnSpace = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.lblMessage = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteClipboardToMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeechToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeakOnButtonClickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.lblSpk = New System.Windows.Forms.Label
        Me.timerSpk = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnSpeak = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TimerDel = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSpace = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnGroupA
        '
        Me.btnGroupA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGroupA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGroupA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroupA.Location = New System.Drawing.Point(12, 51)
        Me.btnGroupA.Name = "btnGroupA"
        Me.btnGroupA.Size = New System.Drawing.Size(150, 80)
        Me.btnGroupA.TabIndex = 0
        Me.btnGroupA.Text = "A B C D"
        Me.btnGroupA.UseVisualStyleBackColor = False
        '
        'btnGroupE
        '
        Me.btnGroupE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnGroupE.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroupE.Location = New System.Drawing.Point(274, 51)
        Me.btnGroupE.Name = "btnGroupE"
        Me.btnGroupE.Size = New System.Drawing.Size(150, 80)
        Me.btnGroupE.TabIndex = 1
        Me.btnGroupE.Text = "E F G H"
        Me.btnGroupE.UseVisualStyleBackColor = False
        '
        'btnGroupI
        '
        Me.btnGroupI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGroupI.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroupI.Location = New System.Drawing.Point(517, 51)
        Me.btnGroupI.Name = "btnGroupI"
        Me.btnGroupI.Size = New System.Drawing.Size(150, 80)
        Me.btnGroupI.TabIndex = 2
        Me.btnGroupI.Text = "I J K L M N"
        Me.btnGroupI.UseVisualStyleBackColor = False
        '
        'btnGroupO
        '
        Me.btnGroupO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnGroupO.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroupO.Location = New System.Drawing.Point(141, 165)
        Me.btnGroupO.Name = "btnGroupO"
        Me.btnGroupO.Size = New System.Drawing.Size(150, 80)
        Me.btnGroupO.TabIndex = 3
        Me.btnGroupO.Text = "O P Q R S T"
        Me.btnGroupO.UseVisualStyleBackColor = False
        '
        'btnGroupU
        '
        Me.btnGroupU.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnGroupU.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroupU.Location = New System.Drawing.Point(395, 165)
        Me.btnGroupU.Name = "btnGroupU"
        Me.btnGroupU.Size = New System.Drawing.Size(154, 80)
        Me.btnGroupU.TabIndex = 4
        Me.btnGroupU.Text = "U V W X Y Z"
        Me.btnGroupU.UseVisualStyleBackColor = False
        '
        'btnSpace
        '
        Me.btnSpace.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpace.Location = New System.Drawing.Point(47, 301)
        Me.btnSpace.Name = "btnSpace"
        Me.btnSpace.Size = New System.Drawing.Size(100, 80)
        Me.btnSpace.TabIndex = 7
        Me.btnSpace.Text = "space"
        Me.btnSpace.UseVisualStyleBackColor = False
        '
        'btnDel
        '
        Me.btnDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDel.Location = New System.Drawing.Point(536, 301)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(120, 80)
        Me.btnDel.TabIndex = 8
        Me.btnDel.Text = "<=  Delete"
        Me.btnDel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(56, 415)
        Me.lblMessage.MaximumSize = New System.Drawing.Size(600, 80)
        Me.lblMessage.MinimumSize = New System.Drawing.Size(600, 80)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(600, 80)
        Me.lblMessage.TabIndex = 9
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.SpeechToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(704, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveMessageToolStripMenuItem, Me.OpenMessageToolStripMenuItem, Me.NewMessageToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveMessageToolStripMenuItem
        '
        Me.SaveMessageToolStripMenuItem.Name = "SaveMessageToolStripMenuItem"
        Me.SaveMessageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveMessageToolStripMenuItem.Text = "Save Message"
        '
        'OpenMessageToolStripMenuItem
        '
        Me.OpenMessageToolStripMenuItem.Name = "OpenMessageToolStripMenuItem"
        Me.OpenMessageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenMessageToolStripMenuItem.Text = "Open Message"
        '
        'NewMessageToolStripMenuItem
        '
        Me.NewMessageToolStripMenuItem.Name = "NewMessageToolStripMenuItem"
        Me.NewMessageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewMessageToolStripMenuItem.Text = "New Message"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyMessageToolStripMenuItem, Me.PasteClipboardToMessageToolStripMenuItem, Me.EditMessageToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CopyMessageToolStripMenuItem
        '
        Me.CopyMessageToolStripMenuItem.Name = "CopyMessageToolStripMenuItem"
        Me.CopyMessageToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CopyMessageToolStripMenuItem.Text = "Copy Message to Clipboard"
        '
        'PasteClipboardToMessageToolStripMenuItem
        '
        Me.PasteClipboardToMessageToolStripMenuItem.Name = "PasteClipboardToMessageToolStripMenuItem"
        Me.PasteClipboardToMessageToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PasteClipboardToMessageToolStripMenuItem.Text = "Paste Clipboard to Message"
        '
        'EditMessageToolStripMenuItem
        '
        Me.EditMessageToolStripMenuItem.Name = "EditMessageToolStripMenuItem"
        Me.EditMessageToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EditMessageToolStripMenuItem.Text = "Edit Message"
        '
        'SpeechToolStripMenuItem
        '
        Me.SpeechToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeakOnButtonClickToolStripMenuItem})
        Me.SpeechToolStripMenuItem.Name = "SpeechToolStripMenuItem"
        Me.SpeechToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.SpeechToolStripMenuItem.Text = "Feedback"
        '
        'SpeakOnButtonClickToolStripMenuItem
        '
        Me.SpeakOnButtonClickToolStripMenuItem.Checked = True
        Me.SpeakOnButtonClickToolStripMenuItem.CheckOnClick = True
        Me.SpeakOnButtonClickToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SpeakOnButtonClickToolStripMenuItem.Name = "SpeakOnButtonClickToolStripMenuItem"
        Me.SpeakOnButtonClickToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SpeakOnButtonClickToolStripMenuItem.Text = "Speak on Button Click"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'lblSpk
        '
        Me.lblSpk.AutoSize = True
        Me.lblSpk.ForeColor = System.Drawing.SystemColors.Control
        Me.lblSpk.Location = New System.Drawing.Point(207, 353)
        Me.lblSpk.Name = "lblSpk"
        Me.lblSpk.Size = New System.Drawing.Size(25, 13)
        Me.lblSpk.TabIndex = 11
        Me.lblSpk.Text = "Yes"
        Me.lblSpk.Visible = False
        '
        'timerSpk
        '
        Me.timerSpk.Interval = 2000
        '
        'btnSpeak
        '
        Me.btnSpeak.BackgroundImage = Global.Staggered_Speech_2009.My.Resources.Resources.speak
        Me.btnSpeak.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSpeak.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeak.Location = New System.Drawing.Point(296, 275)
        Me.btnSpeak.Name = "btnSpeak"
        Me.btnSpeak.Size = New System.Drawing.Size(100, 120)
        Me.btnSpeak.TabIndex = 5
        Me.btnSpeak.Text = "Speak"
        Me.btnSpeak.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSpeak.UseVisualStyleBackColor = True
        '
        'TimerDel
        '
        Me.TimerDel.Interval = 2500
        '
        'TimerSpace
        '
        Me.TimerSpace.Interval = 2500
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 504)
        Me.Controls.Add(Me.lblSpk)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnSpace)
        Me.Controls.Add(Me.btnSpeak)
        Me.Controls.Add(Me.btnGroupU)
        Me.Controls.Add(Me.btnGroupO)
        Me.Controls.Add(Me.btnGroupI)
        Me.Controls.Add(Me.btnGroupE)
        Me.Controls.Add(Me.btnGroupA)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Staggered Speech 2009"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGroupA As System.Windows.Forms.Button
    Friend WithEvents btnGroupE As System.Windows.Forms.Button
    Friend WithEvents btnGroupI As System.Windows.Forms.Button
    Friend WithEvents btnGroupO As System.Windows.Forms.Button
    Friend WithEvents btnGroupU As System.Windows.Forms.Button
    Friend WithEvents btnSpeak As System.Windows.Forms.Button
    Friend WithEvents btnSpace As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeechToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeakOnButtonClickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblSpk As System.Windows.Forms.Label
    Friend WithEvents timerSpk As System.Windows.Forms.Timer
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PasteClipboardToMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TimerDel As System.Windows.Forms.Timer
    Friend WithEvents TimerSpace As System.Windows.Forms.Timer

End Class
