<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlayAgain
    Inherits System.Windows.Forms.Form

    Friend WithEvents pbxPlayAgain As System.Windows.Forms.PictureBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents QUIT As System.Windows.Forms.Button
    Private components As System.ComponentModel.IContainer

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlayAgain))
        Me.pbxPlayAgain = New System.Windows.Forms.PictureBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.QUIT = New System.Windows.Forms.Button()
        Me.lblPlayAgain = New System.Windows.Forms.Label()
        CType(Me.pbxPlayAgain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxPlayAgain
        '
        Me.pbxPlayAgain.Image = My.Resources.Resources.Emerald1
        Me.pbxPlayAgain.Location = New System.Drawing.Point(23, 21)
        Me.pbxPlayAgain.Name = "pbxPlayAgain"
        Me.pbxPlayAgain.Size = New System.Drawing.Size(79, 77)
        Me.pbxPlayAgain.TabIndex = 0
        Me.pbxPlayAgain.TabStop = False
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(127, 64)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 34)
        Me.OK.TabIndex = 4
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        'QUIT
        '
        Me.QUIT.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.QUIT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.QUIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QUIT.Location = New System.Drawing.Point(255, 64)
        Me.QUIT.Name = "QUIT"
        Me.QUIT.Size = New System.Drawing.Size(94, 34)
        Me.QUIT.TabIndex = 5
        Me.QUIT.Text = "QUIT"
        Me.QUIT.UseVisualStyleBackColor = False
        '
        'lblPlayAgain
        '
        Me.lblPlayAgain.AutoSize = True
        Me.lblPlayAgain.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayAgain.Location = New System.Drawing.Point(168, 21)
        Me.lblPlayAgain.Name = "lblPlayAgain"
        Me.lblPlayAgain.Size = New System.Drawing.Size(147, 25)
        Me.lblPlayAgain.TabIndex = 6
        Me.lblPlayAgain.Text = "TRY AGAIN?"
        '
        'frmPlayAgain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(373, 121)
        Me.Controls.Add(Me.lblPlayAgain)
        Me.Controls.Add(Me.QUIT)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.pbxPlayAgain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPlayAgain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FINDING TREASURE™  -  Death Valley"
        Me.TopMost = True
        CType(Me.pbxPlayAgain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPlayAgain As System.Windows.Forms.Label
End Class
