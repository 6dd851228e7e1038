<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddUser))
        Me.Okbtn = New System.Windows.Forms.Button()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.Addusertbl = New System.Windows.Forms.TableLayoutPanel()
        Me.conpasswordlbl = New System.Windows.Forms.Label()
        Me.usernameerrorlbl = New System.Windows.Forms.Label()
        Me.passworderrorlbl = New System.Windows.Forms.Label()
        Me.conpassworderrorlbl = New System.Windows.Forms.Label()
        Me.usernamelbl = New System.Windows.Forms.Label()
        Me.passwordlbl = New System.Windows.Forms.Label()
        Me.conpasswordtxt = New System.Windows.Forms.TextBox()
        Me.Usernametxt = New System.Windows.Forms.TextBox()
        Me.passwordtxt = New System.Windows.Forms.TextBox()
        Me.Addusertbl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Okbtn
        '
        Me.Okbtn.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Okbtn.Location = New System.Drawing.Point(60, 306)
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
        Me.closebtn.Location = New System.Drawing.Point(225, 306)
        Me.closebtn.Margin = New System.Windows.Forms.Padding(4)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(100, 28)
        Me.closebtn.TabIndex = 5
        Me.closebtn.Text = "&Close"
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'Addusertbl
        '
        Me.Addusertbl.BackColor = System.Drawing.Color.PeachPuff
        Me.Addusertbl.ColumnCount = 3
        Me.Addusertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.Addusertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.Addusertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.Addusertbl.Controls.Add(Me.conpasswordlbl, 0, 2)
        Me.Addusertbl.Controls.Add(Me.usernameerrorlbl, 2, 0)
        Me.Addusertbl.Controls.Add(Me.passworderrorlbl, 2, 1)
        Me.Addusertbl.Controls.Add(Me.conpassworderrorlbl, 2, 2)
        Me.Addusertbl.Controls.Add(Me.usernamelbl, 0, 0)
        Me.Addusertbl.Controls.Add(Me.passwordlbl, 0, 1)
        Me.Addusertbl.Controls.Add(Me.conpasswordtxt, 1, 2)
        Me.Addusertbl.Controls.Add(Me.Usernametxt, 1, 0)
        Me.Addusertbl.Controls.Add(Me.passwordtxt, 1, 1)
        Me.Addusertbl.Location = New System.Drawing.Point(28, 12)
        Me.Addusertbl.Name = "Addusertbl"
        Me.Addusertbl.RowCount = 3
        Me.Addusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Addusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Addusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.Addusertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.Addusertbl.Size = New System.Drawing.Size(349, 270)
        Me.Addusertbl.TabIndex = 6
        '
        'conpasswordlbl
        '
        Me.conpasswordlbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conpasswordlbl.Location = New System.Drawing.Point(3, 180)
        Me.conpasswordlbl.Name = "conpasswordlbl"
        Me.conpasswordlbl.Size = New System.Drawing.Size(103, 77)
        Me.conpasswordlbl.TabIndex = 18
        Me.conpasswordlbl.Text = "Confirm Password"
        Me.conpasswordlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'usernameerrorlbl
        '
        Me.usernameerrorlbl.Location = New System.Drawing.Point(235, 0)
        Me.usernameerrorlbl.Name = "usernameerrorlbl"
        Me.usernameerrorlbl.Size = New System.Drawing.Size(103, 75)
        Me.usernameerrorlbl.TabIndex = 14
        Me.usernameerrorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'passworderrorlbl
        '
        Me.passworderrorlbl.Location = New System.Drawing.Point(235, 90)
        Me.passworderrorlbl.Name = "passworderrorlbl"
        Me.passworderrorlbl.Size = New System.Drawing.Size(103, 82)
        Me.passworderrorlbl.TabIndex = 15
        Me.passworderrorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'conpassworderrorlbl
        '
        Me.conpassworderrorlbl.Location = New System.Drawing.Point(235, 180)
        Me.conpassworderrorlbl.Name = "conpassworderrorlbl"
        Me.conpassworderrorlbl.Size = New System.Drawing.Size(103, 77)
        Me.conpassworderrorlbl.TabIndex = 16
        Me.conpassworderrorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'usernamelbl
        '
        Me.usernamelbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usernamelbl.Location = New System.Drawing.Point(3, 0)
        Me.usernamelbl.Name = "usernamelbl"
        Me.usernamelbl.Size = New System.Drawing.Size(103, 75)
        Me.usernamelbl.TabIndex = 22
        Me.usernamelbl.Text = "Username"
        Me.usernamelbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'passwordlbl
        '
        Me.passwordlbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordlbl.Location = New System.Drawing.Point(3, 90)
        Me.passwordlbl.Name = "passwordlbl"
        Me.passwordlbl.Size = New System.Drawing.Size(103, 82)
        Me.passwordlbl.TabIndex = 17
        Me.passwordlbl.Text = "Password"
        Me.passwordlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'conpasswordtxt
        '
        Me.conpasswordtxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.conpasswordtxt.Location = New System.Drawing.Point(120, 215)
        Me.conpasswordtxt.MaxLength = 10
        Me.conpasswordtxt.Name = "conpasswordtxt"
        Me.conpasswordtxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.conpasswordtxt.Size = New System.Drawing.Size(107, 20)
        Me.conpasswordtxt.TabIndex = 21
        '
        'Usernametxt
        '
        Me.Usernametxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Usernametxt.Location = New System.Drawing.Point(120, 35)
        Me.Usernametxt.MaxLength = 10
        Me.Usernametxt.Name = "Usernametxt"
        Me.Usernametxt.Size = New System.Drawing.Size(107, 20)
        Me.Usernametxt.TabIndex = 19
        '
        'passwordtxt
        '
        Me.passwordtxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.passwordtxt.Location = New System.Drawing.Point(120, 125)
        Me.passwordtxt.MaxLength = 10
        Me.passwordtxt.Name = "passwordtxt"
        Me.passwordtxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.passwordtxt.Size = New System.Drawing.Size(107, 20)
        Me.passwordtxt.TabIndex = 20
        '
        'AddUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(389, 357)
        Me.Controls.Add(Me.Addusertbl)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.Okbtn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddUser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddUser"
        Me.Addusertbl.ResumeLayout(False)
        Me.Addusertbl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Okbtn As System.Windows.Forms.Button
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents Addusertbl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents conpasswordlbl As System.Windows.Forms.Label
    Friend WithEvents usernameerrorlbl As System.Windows.Forms.Label
    Friend WithEvents passworderrorlbl As System.Windows.Forms.Label
    Friend WithEvents conpassworderrorlbl As System.Windows.Forms.Label
    Friend WithEvents usernamelbl As System.Windows.Forms.Label
    Friend WithEvents passwordlbl As System.Windows.Forms.Label
    Friend WithEvents conpasswordtxt As System.Windows.Forms.TextBox
    Friend WithEvents Usernametxt As System.Windows.Forms.TextBox
    Friend WithEvents passwordtxt As System.Windows.Forms.TextBox
End Class
