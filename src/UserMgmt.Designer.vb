<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMgmt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMgmt))
        Me.Modifybtn = New System.Windows.Forms.Button()
        Me.Usertbl = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Userdescrlbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Usernamelbl = New System.Windows.Forms.Label()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.Usertbl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Modifybtn
        '
        Me.Modifybtn.Location = New System.Drawing.Point(67, 224)
        Me.Modifybtn.Margin = New System.Windows.Forms.Padding(4)
        Me.Modifybtn.Name = "Modifybtn"
        Me.Modifybtn.Size = New System.Drawing.Size(130, 28)
        Me.Modifybtn.TabIndex = 1
        Me.Modifybtn.Text = "Change&Password"
        Me.Modifybtn.UseVisualStyleBackColor = True
        '
        'Usertbl
        '
        Me.Usertbl.BackColor = System.Drawing.Color.PeachPuff
        Me.Usertbl.ColumnCount = 2
        Me.Usertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Usertbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Usertbl.Controls.Add(Me.Label2, 1, 0)
        Me.Usertbl.Controls.Add(Me.Userdescrlbl, 1, 1)
        Me.Usertbl.Controls.Add(Me.Label1, 0, 0)
        Me.Usertbl.Controls.Add(Me.Usernamelbl, 0, 1)
        Me.Usertbl.Location = New System.Drawing.Point(41, 53)
        Me.Usertbl.Name = "Usertbl"
        Me.Usertbl.RowCount = 2
        Me.Usertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Usertbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Usertbl.Size = New System.Drawing.Size(366, 128)
        Me.Usertbl.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(186, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 45)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Userdescrlbl
        '
        Me.Userdescrlbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Userdescrlbl.Location = New System.Drawing.Point(186, 64)
        Me.Userdescrlbl.Name = "Userdescrlbl"
        Me.Userdescrlbl.Size = New System.Drawing.Size(151, 36)
        Me.Userdescrlbl.TabIndex = 3
        Me.Userdescrlbl.Text = "Label4"
        Me.Userdescrlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 45)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Usernamelbl
        '
        Me.Usernamelbl.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Usernamelbl.Location = New System.Drawing.Point(3, 64)
        Me.Usernamelbl.Name = "Usernamelbl"
        Me.Usernamelbl.Size = New System.Drawing.Size(131, 36)
        Me.Usernamelbl.TabIndex = 2
        Me.Usernamelbl.Text = "Label3"
        Me.Usernamelbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'closebtn
        '
        Me.closebtn.Location = New System.Drawing.Point(253, 224)
        Me.closebtn.Margin = New System.Windows.Forms.Padding(4)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(100, 28)
        Me.closebtn.TabIndex = 4
        Me.closebtn.Text = "&Close"
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'UserMgmt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(485, 310)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.Usertbl)
        Me.Controls.Add(Me.Modifybtn)
        Me.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "UserMgmt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UserManagement"
        Me.Usertbl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Modifybtn As System.Windows.Forms.Button
    Friend WithEvents Usertbl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Usernamelbl As System.Windows.Forms.Label
    Friend WithEvents Userdescrlbl As System.Windows.Forms.Label
    Friend WithEvents closebtn As System.Windows.Forms.Button
End Class
