<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.Keybtn = New System.Windows.Forms.Button()
        Me.AddUserbtn = New System.Windows.Forms.Button()
        Me.UserMgmtbtn = New System.Windows.Forms.Button()
        Me.Logbtn = New System.Windows.Forms.Button()
        Me.Aboutbtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Keybtn
        '
        Me.Keybtn.Enabled = False
        Me.Keybtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Keybtn.Location = New System.Drawing.Point(60, 24)
        Me.Keybtn.Name = "Keybtn"
        Me.Keybtn.Size = New System.Drawing.Size(200, 32)
        Me.Keybtn.TabIndex = 0
        Me.Keybtn.Text = "Key Injection"
        Me.Keybtn.UseVisualStyleBackColor = True
        '
        'AddUserbtn
        '
        Me.AddUserbtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddUserbtn.Location = New System.Drawing.Point(60, 72)
        Me.AddUserbtn.Name = "AddUserbtn"
        Me.AddUserbtn.Size = New System.Drawing.Size(200, 32)
        Me.AddUserbtn.TabIndex = 1
        Me.AddUserbtn.Text = "&Add User"
        Me.AddUserbtn.UseVisualStyleBackColor = True
        '
        'UserMgmtbtn
        '
        Me.UserMgmtbtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserMgmtbtn.Location = New System.Drawing.Point(60, 120)
        Me.UserMgmtbtn.Name = "UserMgmtbtn"
        Me.UserMgmtbtn.Size = New System.Drawing.Size(200, 32)
        Me.UserMgmtbtn.TabIndex = 2
        Me.UserMgmtbtn.Text = "&User Management"
        Me.UserMgmtbtn.UseVisualStyleBackColor = True
        '
        'Logbtn
        '
        Me.Logbtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logbtn.Location = New System.Drawing.Point(60, 168)
        Me.Logbtn.Name = "Logbtn"
        Me.Logbtn.Size = New System.Drawing.Size(200, 32)
        Me.Logbtn.TabIndex = 3
        Me.Logbtn.Text = "&View Log"
        Me.Logbtn.UseVisualStyleBackColor = True
        '
        'Aboutbtn
        '
        Me.Aboutbtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aboutbtn.Location = New System.Drawing.Point(60, 216)
        Me.Aboutbtn.Name = "Aboutbtn"
        Me.Aboutbtn.Size = New System.Drawing.Size(200, 32)
        Me.Aboutbtn.TabIndex = 4
        Me.Aboutbtn.Text = "A&bout"
        Me.Aboutbtn.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(320, 272)
        Me.Controls.Add(Me.Aboutbtn)
        Me.Controls.Add(Me.Logbtn)
        Me.Controls.Add(Me.UserMgmtbtn)
        Me.Controls.Add(Me.AddUserbtn)
        Me.Controls.Add(Me.Keybtn)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Key Injection Tool"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Keybtn As System.Windows.Forms.Button
    Friend WithEvents AddUserbtn As System.Windows.Forms.Button
    Friend WithEvents UserMgmtbtn As System.Windows.Forms.Button
    Friend WithEvents Logbtn As System.Windows.Forms.Button
    Friend WithEvents Aboutbtn As System.Windows.Forms.Button
End Class
