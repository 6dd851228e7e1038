<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModifyUser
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
        Me.Okbtn = New System.Windows.Forms.Button()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.Modifyusertbl = New System.Windows.Forms.TableLayoutPanel()
        Me.usernamelbl = New System.Windows.Forms.Label()
        Me.oldpasswordlbl = New System.Windows.Forms.Label()
        Me.newpasswordlbl = New System.Windows.Forms.Label()
        Me.conpasswordlbl = New System.Windows.Forms.Label()
        Me.Usernamevallbl = New System.Windows.Forms.Label()
        Me.oldpasswordtxt = New System.Windows.Forms.TextBox()
        Me.newpasswordtxt = New System.Windows.Forms.TextBox()
        Me.conpasswordtxt = New System.Windows.Forms.TextBox()
        Me.oldpassworderrorlbl = New System.Windows.Forms.Label()
        Me.newpassworderrorlbl = New System.Windows.Forms.Label()
        Me.conpassworderrorlbl = New System.Windows.Forms.Label()
        Me.Modifyusertbl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Okbtn
        '
        Me.Okbtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Okbtn.Location = New System.Drawing.Point(60, 346)
        Me.Okbtn.Margin = New System.Windows.Forms.Padding(4)
        Me.Okbtn.Name = "Okbtn"
        Me.Okbtn.Size = New System.Drawing.Size(100, 28)
        Me.Okbtn.TabIndex = 4
        Me.Okbtn.Text = "&Save"
        Me.Okbtn.UseVisualStyleBackColor = True
        '
        'closebtn
        '
        Me.closebtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebtn.Location = New System.Drawing.Point(225, 346)
        Me.closebtn.Margin = New System.Windows.Forms.Padding(4)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(100, 28)
        Me.closebtn.TabIndex = 5
        Me.closebtn.Text = "&Close"
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'Modifyusertbl
        '
        Me.Modifyusertbl.BackColor = System.Drawing.Color.PeachPuff
        Me.Modifyusertbl.ColumnCount = 3
        Me.Modifyusertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.Modifyusertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.Modifyusertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.Modifyusertbl.Controls.Add(Me.usernamelbl, 0, 0)
        Me.Modifyusertbl.Controls.Add(Me.oldpasswordlbl, 0, 1)
        Me.Modifyusertbl.Controls.Add(Me.newpasswordlbl, 0, 2)
        Me.Modifyusertbl.Controls.Add(Me.conpasswordlbl, 0, 3)
        Me.Modifyusertbl.Controls.Add(Me.Usernamevallbl, 1, 0)
        Me.Modifyusertbl.Controls.Add(Me.oldpasswordtxt, 1, 1)
        Me.Modifyusertbl.Controls.Add(Me.newpasswordtxt, 1, 2)
        Me.Modifyusertbl.Controls.Add(Me.conpasswordtxt, 1, 3)
        Me.Modifyusertbl.Controls.Add(Me.oldpassworderrorlbl, 2, 1)
        Me.Modifyusertbl.Controls.Add(Me.newpassworderrorlbl, 2, 2)
        Me.Modifyusertbl.Controls.Add(Me.conpassworderrorlbl, 2, 3)
        Me.Modifyusertbl.Location = New System.Drawing.Point(28, 12)
        Me.Modifyusertbl.Name = "Modifyusertbl"
        Me.Modifyusertbl.RowCount = 4
        Me.Modifyusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Modifyusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Modifyusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Modifyusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Modifyusertbl.Size = New System.Drawing.Size(349, 320)
        Me.Modifyusertbl.TabIndex = 6
        '
        'usernamelbl
        '
        Me.usernamelbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usernamelbl.Location = New System.Drawing.Point(3, 0)
        Me.usernamelbl.Name = "usernamelbl"
        Me.usernamelbl.Size = New System.Drawing.Size(103, 75)
        Me.usernamelbl.TabIndex = 11
        Me.usernamelbl.Text = "Username"
        Me.usernamelbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oldpasswordlbl
        '
        Me.oldpasswordlbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oldpasswordlbl.Location = New System.Drawing.Point(3, 80)
        Me.oldpasswordlbl.Name = "oldpasswordlbl"
        Me.oldpasswordlbl.Size = New System.Drawing.Size(103, 75)
        Me.oldpasswordlbl.TabIndex = 12
        Me.oldpasswordlbl.Text = "Old Password"
        Me.oldpasswordlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'newpasswordlbl
        '
        Me.newpasswordlbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newpasswordlbl.Location = New System.Drawing.Point(3, 160)
        Me.newpasswordlbl.Name = "newpasswordlbl"
        Me.newpasswordlbl.Size = New System.Drawing.Size(103, 75)
        Me.newpasswordlbl.TabIndex = 13
        Me.newpasswordlbl.Text = "New Password"
        Me.newpasswordlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'conpasswordlbl
        '
        Me.conpasswordlbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conpasswordlbl.Location = New System.Drawing.Point(3, 240)
        Me.conpasswordlbl.Name = "conpasswordlbl"
        Me.conpasswordlbl.Size = New System.Drawing.Size(103, 75)
        Me.conpasswordlbl.TabIndex = 14
        Me.conpasswordlbl.Text = "Confirm Password"
        Me.conpasswordlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Usernamevallbl
        '
        Me.Usernamevallbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Usernamevallbl.Location = New System.Drawing.Point(119, 0)
        Me.Usernamevallbl.Name = "Usernamevallbl"
        Me.Usernamevallbl.Size = New System.Drawing.Size(103, 75)
        Me.Usernamevallbl.TabIndex = 15
        Me.Usernamevallbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oldpasswordtxt
        '
        Me.oldpasswordtxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.oldpasswordtxt.Location = New System.Drawing.Point(120, 110)
        Me.oldpasswordtxt.MaxLength = 10
        Me.oldpasswordtxt.Name = "oldpasswordtxt"
        Me.oldpasswordtxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.oldpasswordtxt.Size = New System.Drawing.Size(107, 20)
        Me.oldpasswordtxt.TabIndex = 1
        '
        'newpasswordtxt
        '
        Me.newpasswordtxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.newpasswordtxt.Location = New System.Drawing.Point(120, 190)
        Me.newpasswordtxt.MaxLength = 10
        Me.newpasswordtxt.Name = "newpasswordtxt"
        Me.newpasswordtxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.newpasswordtxt.Size = New System.Drawing.Size(107, 20)
        Me.newpasswordtxt.TabIndex = 2
        '
        'conpasswordtxt
        '
        Me.conpasswordtxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.conpasswordtxt.Location = New System.Drawing.Point(120, 270)
        Me.conpasswordtxt.MaxLength = 10
        Me.conpasswordtxt.Name = "conpasswordtxt"
        Me.conpasswordtxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.conpasswordtxt.Size = New System.Drawing.Size(107, 20)
        Me.conpasswordtxt.TabIndex = 3
        '
        'oldpassworderrorlbl
        '
        Me.oldpassworderrorlbl.Location = New System.Drawing.Point(235, 80)
        Me.oldpassworderrorlbl.Name = "oldpassworderrorlbl"
        Me.oldpassworderrorlbl.Size = New System.Drawing.Size(103, 75)
        Me.oldpassworderrorlbl.TabIndex = 19
        Me.oldpassworderrorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'newpassworderrorlbl
        '
        Me.newpassworderrorlbl.Location = New System.Drawing.Point(235, 160)
        Me.newpassworderrorlbl.Name = "newpassworderrorlbl"
        Me.newpassworderrorlbl.Size = New System.Drawing.Size(103, 75)
        Me.newpassworderrorlbl.TabIndex = 20
        Me.newpassworderrorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'conpassworderrorlbl
        '
        Me.conpassworderrorlbl.Location = New System.Drawing.Point(235, 240)
        Me.conpassworderrorlbl.Name = "conpassworderrorlbl"
        Me.conpassworderrorlbl.Size = New System.Drawing.Size(103, 75)
        Me.conpassworderrorlbl.TabIndex = 21
        Me.conpassworderrorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModifyUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(389, 397)
        Me.Controls.Add(Me.Modifyusertbl)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.Okbtn)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ModifyUser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change Password"
        Me.Modifyusertbl.ResumeLayout(False)
        Me.Modifyusertbl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Okbtn As System.Windows.Forms.Button
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents Modifyusertbl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents usernamelbl As System.Windows.Forms.Label
    Friend WithEvents oldpasswordlbl As System.Windows.Forms.Label
    Friend WithEvents newpasswordlbl As System.Windows.Forms.Label
    Friend WithEvents conpasswordlbl As System.Windows.Forms.Label
    Friend WithEvents Usernamevallbl As System.Windows.Forms.Label
    Friend WithEvents oldpasswordtxt As System.Windows.Forms.TextBox
    Friend WithEvents newpasswordtxt As System.Windows.Forms.TextBox
    Friend WithEvents conpasswordtxt As System.Windows.Forms.TextBox
    Friend WithEvents oldpassworderrorlbl As System.Windows.Forms.Label
    Friend WithEvents newpassworderrorlbl As System.Windows.Forms.Label
    Friend WithEvents conpassworderrorlbl As System.Windows.Forms.Label
End Class
