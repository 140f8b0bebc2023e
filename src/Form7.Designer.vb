<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Me.btnclose3 = New System.Windows.Forms.Button
        Me.btnbackup = New System.Windows.Forms.Button
        Me.cbselect1 = New System.Windows.Forms.ComboBox
        Me.lblselect1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnclose3
        '
        Me.btnclose3.BackColor = System.Drawing.Color.White
        Me.btnclose3.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose3.ForeColor = System.Drawing.Color.Black
        Me.btnclose3.Location = New System.Drawing.Point(200, 147)
        Me.btnclose3.Name = "btnclose3"
        Me.btnclose3.Size = New System.Drawing.Size(135, 35)
        Me.btnclose3.TabIndex = 7
        Me.btnclose3.Text = "Close"
        Me.btnclose3.UseVisualStyleBackColor = False
        '
        'btnbackup
        '
        Me.btnbackup.BackColor = System.Drawing.Color.White
        Me.btnbackup.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbackup.ForeColor = System.Drawing.Color.Black
        Me.btnbackup.Location = New System.Drawing.Point(56, 147)
        Me.btnbackup.Name = "btnbackup"
        Me.btnbackup.Size = New System.Drawing.Size(135, 35)
        Me.btnbackup.TabIndex = 6
        Me.btnbackup.Text = "Back Up"
        Me.btnbackup.UseVisualStyleBackColor = False
        '
        'cbselect1
        '
        Me.cbselect1.BackColor = System.Drawing.Color.White
        Me.cbselect1.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbselect1.ForeColor = System.Drawing.Color.Black
        Me.cbselect1.FormattingEnabled = True
        Me.cbselect1.Items.AddRange(New Object() {"C:\", "D:\", "E:\", "F:\", "G:\", "H:\", "I:\", "J:\", "K:\", "L:\", "M:\", "N:\", "O:\", "P:\", "Q:\", "R:\", "S:\", "T:\", "U:\", "V:\", "W:\", "X:\", "Y:\", "Z:\"})
        Me.cbselect1.Location = New System.Drawing.Point(159, 68)
        Me.cbselect1.Name = "cbselect1"
        Me.cbselect1.Size = New System.Drawing.Size(185, 32)
        Me.cbselect1.TabIndex = 5
        '
        'lblselect1
        '
        Me.lblselect1.AutoSize = True
        Me.lblselect1.BackColor = System.Drawing.Color.White
        Me.lblselect1.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblselect1.ForeColor = System.Drawing.Color.Black
        Me.lblselect1.Location = New System.Drawing.Point(41, 71)
        Me.lblselect1.Name = "lblselect1"
        Me.lblselect1.Size = New System.Drawing.Size(112, 24)
        Me.lblselect1.TabIndex = 4
        Me.lblselect1.Text = "Select Drive:"
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(398, 262)
        Me.Controls.Add(Me.btnclose3)
        Me.Controls.Add(Me.btnbackup)
        Me.Controls.Add(Me.cbselect1)
        Me.Controls.Add(Me.lblselect1)
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BACK UP FORM"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnclose3 As System.Windows.Forms.Button
    Friend WithEvents btnbackup As System.Windows.Forms.Button
    Friend WithEvents cbselect1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblselect1 As System.Windows.Forms.Label
End Class
