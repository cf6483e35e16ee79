<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupE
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
        Me.btnE = New System.Windows.Forms.Button
        Me.btnF = New System.Windows.Forms.Button
        Me.btnG = New System.Windows.Forms.Button
        Me.btnH = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnBack1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnE
        '
        Me.btnE.BackColor = System.Drawing.SystemColors.Control
        Me.btnE.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE.Location = New System.Drawing.Point(184, 44)
        Me.btnE.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(100, 100)
        Me.btnE.TabIndex = 1
        Me.btnE.Text = "E"
        Me.btnE.UseVisualStyleBackColor = False
        '
        'btnF
        '
        Me.btnF.BackColor = System.Drawing.SystemColors.Control
        Me.btnF.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF.Location = New System.Drawing.Point(423, 44)
        Me.btnF.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(100, 100)
        Me.btnF.TabIndex = 2
        Me.btnF.Text = "F"
        Me.btnF.UseVisualStyleBackColor = False
        '
        'btnG
        '
        Me.btnG.BackColor = System.Drawing.SystemColors.Control
        Me.btnG.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.Location = New System.Drawing.Point(184, 315)
        Me.btnG.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(100, 100)
        Me.btnG.TabIndex = 3
        Me.btnG.Text = "G"
        Me.btnG.UseVisualStyleBackColor = False
        '
        'btnH
        '
        Me.btnH.BackColor = System.Drawing.SystemColors.Control
        Me.btnH.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH.Location = New System.Drawing.Point(423, 315)
        Me.btnH.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnH.Name = "btnH"
        Me.btnH.Size = New System.Drawing.Size(100, 100)
        Me.btnH.TabIndex = 4
        Me.btnH.Text = "H"
        Me.btnH.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.White
        Me.btnBack.BackgroundImage = My.Resources.Resources.circlearrow1
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnBack.Location = New System.Drawing.Point(35, 392)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(91, 83)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "Back"
        Me.btnBack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnBack1
        '
        Me.btnBack1.BackColor = System.Drawing.Color.White
        Me.btnBack1.BackgroundImage = My.Resources.Resources.circlearrow1
        Me.btnBack1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBack1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnBack1.Location = New System.Drawing.Point(574, 392)
        Me.btnBack1.Name = "btnBack1"
        Me.btnBack1.Size = New System.Drawing.Size(91, 83)
        Me.btnBack1.TabIndex = 6
        Me.btnBack1.Text = "Back"
        Me.btnBack1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBack1.UseVisualStyleBackColor = False
        '
        'GroupE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(704, 504)
        Me.Controls.Add(Me.btnBack1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnH)
        Me.Controls.Add(Me.btnG)
        Me.Controls.Add(Me.btnF)
        Me.Controls.Add(Me.btnE)
        Me.MinimizeBox = False
        Me.Name = "GroupE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Group E"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnE As System.Windows.Forms.Button
    Friend WithEvents btnF As System.Windows.Forms.Button
    Friend WithEvents btnG As System.Windows.Forms.Button
    Friend WithEvents btnH As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnBack1 As System.Windows.Forms.Button
End Class
