<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupO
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
        Me.btnO = New System.Windows.Forms.Button
        Me.btnP = New System.Windows.Forms.Button
        Me.btnQ = New System.Windows.Forms.Button
        Me.btnR = New System.Windows.Forms.Button
        Me.btnT = New System.Windows.Forms.Button
        Me.btnS = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnBack1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnO
        '
        Me.btnO.BackColor = System.Drawing.SystemColors.Control
        Me.btnO.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO.Location = New System.Drawing.Point(155, 50)
        Me.btnO.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(100, 100)
        Me.btnO.TabIndex = 3
        Me.btnO.Text = "O"
        Me.btnO.UseVisualStyleBackColor = False
        '
        'btnP
        '
        Me.btnP.BackColor = System.Drawing.SystemColors.Control
        Me.btnP.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnP.Location = New System.Drawing.Point(417, 50)
        Me.btnP.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(100, 100)
        Me.btnP.TabIndex = 4
        Me.btnP.Text = "P"
        Me.btnP.UseVisualStyleBackColor = False
        '
        'btnQ
        '
        Me.btnQ.BackColor = System.Drawing.SystemColors.Control
        Me.btnQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQ.Location = New System.Drawing.Point(17, 202)
        Me.btnQ.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnQ.Name = "btnQ"
        Me.btnQ.Size = New System.Drawing.Size(100, 100)
        Me.btnQ.TabIndex = 5
        Me.btnQ.Text = "Q"
        Me.btnQ.UseVisualStyleBackColor = False
        '
        'btnR
        '
        Me.btnR.BackColor = System.Drawing.SystemColors.Control
        Me.btnR.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnR.Location = New System.Drawing.Point(563, 202)
        Me.btnR.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(100, 100)
        Me.btnR.TabIndex = 6
        Me.btnR.Text = "R"
        Me.btnR.UseVisualStyleBackColor = False
        '
        'btnT
        '
        Me.btnT.BackColor = System.Drawing.SystemColors.Control
        Me.btnT.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT.Location = New System.Drawing.Point(417, 353)
        Me.btnT.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(100, 100)
        Me.btnT.TabIndex = 7
        Me.btnT.Text = "T"
        Me.btnT.UseVisualStyleBackColor = False
        '
        'btnS
        '
        Me.btnS.BackColor = System.Drawing.SystemColors.Control
        Me.btnS.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.Location = New System.Drawing.Point(155, 353)
        Me.btnS.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(100, 100)
        Me.btnS.TabIndex = 8
        Me.btnS.Text = "S"
        Me.btnS.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.White
        Me.btnBack.BackgroundImage = My.Resources.Resources.circlearrow1
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnBack.Location = New System.Drawing.Point(17, 386)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(91, 83)
        Me.btnBack.TabIndex = 9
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
        Me.btnBack1.Location = New System.Drawing.Point(590, 370)
        Me.btnBack1.Name = "btnBack1"
        Me.btnBack1.Size = New System.Drawing.Size(91, 83)
        Me.btnBack1.TabIndex = 10
        Me.btnBack1.Text = "Back"
        Me.btnBack1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBack1.UseVisualStyleBackColor = False
        '
        'GroupO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(704, 504)
        Me.Controls.Add(Me.btnBack1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnS)
        Me.Controls.Add(Me.btnT)
        Me.Controls.Add(Me.btnR)
        Me.Controls.Add(Me.btnQ)
        Me.Controls.Add(Me.btnP)
        Me.Controls.Add(Me.btnO)
        Me.MinimizeBox = False
        Me.Name = "GroupO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Group O"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnO As System.Windows.Forms.Button
    Friend WithEvents btnP As System.Windows.Forms.Button
    Friend WithEvents btnQ As System.Windows.Forms.Button
    Friend WithEvents btnR As System.Windows.Forms.Button
    Friend WithEvents btnT As System.Windows.Forms.Button
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnBack1 As System.Windows.Forms.Button
End Class
