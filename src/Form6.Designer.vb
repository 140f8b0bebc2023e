<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Me.lblselect = New System.Windows.Forms.Label
        Me.cbselect = New System.Windows.Forms.ComboBox
        Me.btnrestore = New System.Windows.Forms.Button
        Me.btnclose2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblselect
        '
        Me.lblselect.AutoSize = True
        Me.lblselect.BackColor = System.Drawing.Color.White
        Me.lblselect.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblselect.ForeColor = System.Drawing.Color.Black
        Me.lblselect.Location = New System.Drawing.Point(43, 76)
        Me.lblselect.Name = "lblselect"
        Me.lblselect.Size = New System.Drawing.Size(112, 24)
        Me.lblselect.TabIndex = 0
        Me.lblselect.Text = "Select Drive:"
        '
        'cbselect
        '
        Me.cbselect.BackColor = System.Drawing.Color.White
        Me.cbselect.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbselect.ForeColor = System.Drawing.Color.Black
        Me.cbselect.FormattingEnabled = True
        Me.cbselect.Items.AddRange(New Object() {"C:\", "D:\", "E:\", "F:\", "G:\", "H:\", "I:\", "J:\", "K:\", "L:\", "M:\", "N:\", "O:\", "P:\", "Q:\", "R:\", "S:\", "T:\", "U:\", "V:\", "W:\", "X:\", "Y:\", "Z:\"})
        Me.cbselect.Location = New System.Drawing.Point(161, 73)
        Me.cbselect.Name = "cbselect"
        Me.cbselect.Size = New System.Drawing.Size(185, 32)
        Me.cbselect.TabIndex = 1
        '
        'btnrestore
        '
        Me.btnrestore.BackColor = System.Drawing.Color.White
        Me.btnrestore.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrestore.ForeColor = System.Drawing.Color.Black
        Me.btnrestore.Location = New System.Drawing.Point(58, 152)
        Me.btnrestore.Name = "btnrestore"
        Me.btnrestore.Size = New System.Drawing.Size(135, 35)
        Me.btnrestore.TabIndex = 2
        Me.btnrestore.Text = "Restore"
        Me.btnrestore.UseVisualStyleBackColor = False
        '
        'btnclose2
        '
        Me.btnclose2.BackColor = System.Drawing.Color.White
        Me.btnclose2.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose2.ForeColor = System.Drawing.Color.Black
        Me.btnclose2.Location = New System.Drawing.Point(202, 152)
        Me.btnclose2.Name = "btnclose2"
        Me.btnclose2.Size = New System.Drawing.Size(135, 35)
        Me.btnclose2.TabIndex = 3
        Me.btnclose2.Text = "Close"
        Me.btnclose2.UseVisualStyleBackColor = False
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(367, 262)
        Me.Controls.Add(Me.btnclose2)
        Me.Controls.Add(Me.btnrestore)
        Me.Controls.Add(Me.cbselect)
        Me.Controls.Add(Me.lblselect)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RESTORE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblselect As System.Windows.Forms.Label
    Friend WithEvents cbselect As System.Windows.Forms.ComboBox
    Friend WithEvents btnrestore As System.Windows.Forms.Button
    Friend WithEvents btnclose2 As System.Windows.Forms.Button
End Class
