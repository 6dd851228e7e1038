<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Log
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Log))
        Me.Closebtn = New System.Windows.Forms.Button()
        Me.logtxt = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Closebtn
        '
        Me.Closebtn.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Closebtn.Location = New System.Drawing.Point(257, 468)
        Me.Closebtn.Name = "Closebtn"
        Me.Closebtn.Size = New System.Drawing.Size(75, 23)
        Me.Closebtn.TabIndex = 2
        Me.Closebtn.Text = "&Close"
        Me.Closebtn.UseVisualStyleBackColor = True
        '
        'logtxt
        '
        Me.logtxt.BackColor = System.Drawing.Color.White
        Me.logtxt.Location = New System.Drawing.Point(37, 12)
        Me.logtxt.Name = "logtxt"
        Me.logtxt.ReadOnly = True
        Me.logtxt.Size = New System.Drawing.Size(498, 428)
        Me.logtxt.TabIndex = 3
        Me.logtxt.Text = ""
        '
        'Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(575, 503)
        Me.Controls.Add(Me.logtxt)
        Me.Controls.Add(Me.Closebtn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Log"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Log"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Closebtn As System.Windows.Forms.Button
    Friend WithEvents logtxt As System.Windows.Forms.RichTextBox
End Class
