<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.btnprofile = New System.Windows.Forms.Button
        Me.btnaccount = New System.Windows.Forms.Button
        Me.btnbackup = New System.Windows.Forms.Button
        Me.btnrestore = New System.Windows.Forms.Button
        Me.btnreport = New System.Windows.Forms.Button
        Me.btnexit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnprofile
        '
        Me.btnprofile.BackColor = System.Drawing.Color.White
        Me.btnprofile.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprofile.ForeColor = System.Drawing.Color.Black
        Me.btnprofile.Location = New System.Drawing.Point(58, 30)
        Me.btnprofile.Name = "btnprofile"
        Me.btnprofile.Size = New System.Drawing.Size(220, 40)
        Me.btnprofile.TabIndex = 0
        Me.btnprofile.Text = "PROFILE"
        Me.btnprofile.UseVisualStyleBackColor = False
        '
        'btnaccount
        '
        Me.btnaccount.BackColor = System.Drawing.Color.White
        Me.btnaccount.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnaccount.ForeColor = System.Drawing.Color.Black
        Me.btnaccount.Location = New System.Drawing.Point(58, 80)
        Me.btnaccount.Name = "btnaccount"
        Me.btnaccount.Size = New System.Drawing.Size(220, 40)
        Me.btnaccount.TabIndex = 1
        Me.btnaccount.Text = "ACCOUNT SETTING"
        Me.btnaccount.UseVisualStyleBackColor = False
        '
        'btnbackup
        '
        Me.btnbackup.BackColor = System.Drawing.Color.White
        Me.btnbackup.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbackup.ForeColor = System.Drawing.Color.Black
        Me.btnbackup.Location = New System.Drawing.Point(58, 130)
        Me.btnbackup.Name = "btnbackup"
        Me.btnbackup.Size = New System.Drawing.Size(220, 40)
        Me.btnbackup.TabIndex = 2
        Me.btnbackup.Text = "BACK UP"
        Me.btnbackup.UseVisualStyleBackColor = False
        '
        'btnrestore
        '
        Me.btnrestore.BackColor = System.Drawing.Color.White
        Me.btnrestore.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrestore.ForeColor = System.Drawing.Color.Black
        Me.btnrestore.Location = New System.Drawing.Point(58, 180)
        Me.btnrestore.Name = "btnrestore"
        Me.btnrestore.Size = New System.Drawing.Size(220, 40)
        Me.btnrestore.TabIndex = 3
        Me.btnrestore.Text = "RESTORE"
        Me.btnrestore.UseVisualStyleBackColor = False
        '
        'btnreport
        '
        Me.btnreport.BackColor = System.Drawing.Color.White
        Me.btnreport.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreport.ForeColor = System.Drawing.Color.Black
        Me.btnreport.Location = New System.Drawing.Point(58, 230)
        Me.btnreport.Name = "btnreport"
        Me.btnreport.Size = New System.Drawing.Size(220, 40)
        Me.btnreport.TabIndex = 4
        Me.btnreport.Text = "REPORT"
        Me.btnreport.UseVisualStyleBackColor = False
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.Color.White
        Me.btnexit.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.ForeColor = System.Drawing.Color.Black
        Me.btnexit.Location = New System.Drawing.Point(58, 280)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(220, 40)
        Me.btnexit.TabIndex = 5
        Me.btnexit.Text = "EXIT"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(336, 350)
        Me.Controls.Add(Me.btnprofile)
        Me.Controls.Add(Me.btnaccount)
        Me.Controls.Add(Me.btnbackup)
        Me.Controls.Add(Me.btnrestore)
        Me.Controls.Add(Me.btnreport)
        Me.Controls.Add(Me.btnexit)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MAIN MENU"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnprofile As System.Windows.Forms.Button
    Friend WithEvents btnaccount As System.Windows.Forms.Button
    Friend WithEvents btnbackup As System.Windows.Forms.Button
    Friend WithEvents btnrestore As System.Windows.Forms.Button
    Friend WithEvents btnreport As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
End Class
