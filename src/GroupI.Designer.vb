<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupI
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
        Me.btnI = New System.Windows.Forms.Button
        Me.btnJ = New System.Windows.Forms.Button
        Me.btnK = New System.Windows.Forms.Button
        Me.btnL = New System.Windows.Forms.Button
        Me.btnM = New System.Windows.Forms.Button
        Me.btnN = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnBack1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnI
        '
        Me.btnI.BackColor = System.Drawing.SystemColors.Control
        Me.btnI.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI.Location = New System.Drawing.Point(181, 42)
        Me.btnI.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(100, 100)
        Me.btnI.TabIndex = 2
        Me.btnI.Text = "I"
        Me.btnI.UseVisualStyleBackColor = False
        '
        'btnJ
        '
        Me.btnJ.BackColor = System.Drawing.SystemColors.Control
        Me.btnJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ.Location = New System.Drawing.Point(428, 42)
        Me.btnJ.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnJ.Name = "btnJ"
        Me.btnJ.Size = New System.Drawing.Size(100, 100)
        Me.btnJ.TabIndex = 3
        Me.btnJ.Text = "J"
        Me.btnJ.UseVisualStyleBackColor = False
        '
        'btnK
        '
        Me.btnK.BackColor = System.Drawing.SystemColors.Control
        Me.btnK.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK.Location = New System.Drawing.Point(27, 179)
        Me.btnK.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(100, 100)
        Me.btnK.TabIndex = 4
        Me.btnK.Text = "K"
        Me.btnK.UseVisualStyleBackColor = False
        '
        'btnL
        '
        Me.btnL.BackColor = System.Drawing.SystemColors.Control
        Me.btnL.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnL.Location = New System.Drawing.Point(559, 179)
        Me.btnL.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(100, 100)
        Me.btnL.TabIndex = 5
        Me.btnL.Text = "L"
        Me.btnL.UseVisualStyleBackColor = False
        '
        'btnM
        '
        Me.btnM.BackColor = System.Drawing.SystemColors.Control
        Me.btnM.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnM.Location = New System.Drawing.Point(181, 340)
        Me.btnM.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(100, 100)
        Me.btnM.TabIndex = 6
        Me.btnM.Text = "M"
        Me.btnM.UseVisualStyleBackColor = False
        '
        'btnN
        '
        Me.btnN.BackColor = System.Drawing.SystemColors.Control
        Me.btnN.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN.Location = New System.Drawing.Point(428, 340)
        Me.btnN.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(100, 100)
        Me.btnN.TabIndex = 7
        Me.btnN.Text = "N"
        Me.btnN.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.White
        Me.btnBack.BackgroundImage = My.Resources.Resources.circlearrow1
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnBack.Location = New System.Drawing.Point(27, 366)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(91, 83)
        Me.btnBack.TabIndex = 8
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
        Me.btnBack1.Location = New System.Drawing.Point(601, 357)
        Me.btnBack1.Name = "btnBack1"
        Me.btnBack1.Size = New System.Drawing.Size(91, 83)
        Me.btnBack1.TabIndex = 9
        Me.btnBack1.Text = "Back"
        Me.btnBack1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBack1.UseVisualStyleBackColor = False
        '
        'GroupI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(704, 504)
        Me.Controls.Add(Me.btnBack1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnN)
        Me.Controls.Add(Me.btnM)
        Me.Controls.Add(Me.btnL)
        Me.Controls.Add(Me.btnK)
        Me.Controls.Add(Me.btnJ)
        Me.Controls.Add(Me.btnI)
        Me.MinimizeBox = False
        Me.Name = "GroupI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Group I"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnI As System.Windows.Forms.Button
    Friend WithEvents btnJ As System.Windows.Forms.Button
    Friend WithEvents btnK As System.Windows.Forms.Button
    Friend WithEvents btnL As System.Windows.Forms.Button
    Friend WithEvents btnM As System.Windows.Forms.Button
    Friend WithEvents btnN As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnBack1 As System.Windows.Forms.Button
End Class
