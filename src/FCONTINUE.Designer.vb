<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCONTINUE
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
        Me.TPASSWORD = New System.Windows.Forms.TextBox()
        Me.BTSET = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TPASSWORD
        '
        Me.TPASSWORD.Location = New System.Drawing.Point(3, 8)
        Me.TPASSWORD.Name = "TPASSWORD"
        Me.TPASSWORD.Size = New System.Drawing.Size(200, 20)
        Me.TPASSWORD.TabIndex = 0
        Me.TPASSWORD.UseSystemPasswordChar = True
        '
        'BTSET
        '
        Me.BTSET.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTSET.Location = New System.Drawing.Point(209, 6)
        Me.BTSET.Name = "BTSET"
        Me.BTSET.Size = New System.Drawing.Size(75, 23)
        Me.BTSET.TabIndex = 1
        Me.BTSET.Text = "Set"
        Me.BTSET.UseVisualStyleBackColor = True
        '
        'FCONTINUE
        '
        Me.AcceptButton = Me.BTSET
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(287, 36)
        Me.Controls.Add(Me.BTSET)
        Me.Controls.Add(Me.TPASSWORD)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FCONTINUE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Set Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TPASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents BTSET As System.Windows.Forms.Button

End Class
