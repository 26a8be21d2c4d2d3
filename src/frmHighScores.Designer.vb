<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHighScores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHighScores))
        Me.lblHighScores = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl9score = New System.Windows.Forms.Label()
        Me.lbl8score = New System.Windows.Forms.Label()
        Me.lbl7score = New System.Windows.Forms.Label()
        Me.lbl6score = New System.Windows.Forms.Label()
        Me.lbl5score = New System.Windows.Forms.Label()
        Me.lbl4score = New System.Windows.Forms.Label()
        Me.lbl3score = New System.Windows.Forms.Label()
        Me.lbl2score = New System.Windows.Forms.Label()
        Me.lbl1score = New System.Windows.Forms.Label()
        Me.tbxName1 = New System.Windows.Forms.TextBox()
        Me.tbxName2 = New System.Windows.Forms.TextBox()
        Me.tbxName3 = New System.Windows.Forms.TextBox()
        Me.tbxName4 = New System.Windows.Forms.TextBox()
        Me.tbxName5 = New System.Windows.Forms.TextBox()
        Me.tbxName6 = New System.Windows.Forms.TextBox()
        Me.tbxName7 = New System.Windows.Forms.TextBox()
        Me.tbxName8 = New System.Windows.Forms.TextBox()
        Me.tbxName9 = New System.Windows.Forms.TextBox()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.btnSaveData = New System.Windows.Forms.Button()
        Me.lblEnterName = New System.Windows.Forms.Label()
        Me.btnRemoveScores = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblHighScores
        '
        Me.lblHighScores.AutoSize = True
        Me.lblHighScores.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighScores.Location = New System.Drawing.Point(29, 9)
        Me.lblHighScores.Name = "lblHighScores"
        Me.lblHighScores.Size = New System.Drawing.Size(240, 62)
        Me.lblHighScores.TabIndex = 0
        Me.lblHighScores.Text = "PROSPECTOR'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HALL OF FAME!"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(28, 133)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(19, 20)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "1"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(28, 173)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(19, 20)
        Me.lbl2.TabIndex = 2
        Me.lbl2.Text = "2"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(28, 213)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(19, 20)
        Me.lbl3.TabIndex = 3
        Me.lbl3.Text = "3"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(28, 253)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(19, 20)
        Me.lbl4.TabIndex = 4
        Me.lbl4.Text = "4"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(28, 293)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(19, 20)
        Me.lbl5.TabIndex = 5
        Me.lbl5.Text = "5"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(28, 333)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(19, 20)
        Me.lbl6.TabIndex = 6
        Me.lbl6.Text = "6"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(28, 373)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(19, 20)
        Me.lbl7.TabIndex = 7
        Me.lbl7.Text = "7"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(28, 413)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(19, 20)
        Me.lbl8.TabIndex = 8
        Me.lbl8.Text = "8"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(28, 453)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(19, 20)
        Me.lbl9.TabIndex = 9
        Me.lbl9.Text = "9"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9score
        '
        Me.lbl9score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9score.Location = New System.Drawing.Point(63, 454)
        Me.lbl9score.Name = "lbl9score"
        Me.lbl9score.Size = New System.Drawing.Size(71, 20)
        Me.lbl9score.TabIndex = 18
        Me.lbl9score.Text = "0"
        Me.lbl9score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8score
        '
        Me.lbl8score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8score.Location = New System.Drawing.Point(63, 414)
        Me.lbl8score.Name = "lbl8score"
        Me.lbl8score.Size = New System.Drawing.Size(71, 20)
        Me.lbl8score.TabIndex = 17
        Me.lbl8score.Text = "0"
        Me.lbl8score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7score
        '
        Me.lbl7score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7score.Location = New System.Drawing.Point(63, 374)
        Me.lbl7score.Name = "lbl7score"
        Me.lbl7score.Size = New System.Drawing.Size(71, 20)
        Me.lbl7score.TabIndex = 16
        Me.lbl7score.Text = "0"
        Me.lbl7score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6score
        '
        Me.lbl6score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6score.Location = New System.Drawing.Point(63, 334)
        Me.lbl6score.Name = "lbl6score"
        Me.lbl6score.Size = New System.Drawing.Size(71, 20)
        Me.lbl6score.TabIndex = 15
        Me.lbl6score.Text = "0"
        Me.lbl6score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5score
        '
        Me.lbl5score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5score.Location = New System.Drawing.Point(63, 294)
        Me.lbl5score.Name = "lbl5score"
        Me.lbl5score.Size = New System.Drawing.Size(71, 20)
        Me.lbl5score.TabIndex = 14
        Me.lbl5score.Text = "0"
        Me.lbl5score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4score
        '
        Me.lbl4score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4score.Location = New System.Drawing.Point(63, 254)
        Me.lbl4score.Name = "lbl4score"
        Me.lbl4score.Size = New System.Drawing.Size(71, 20)
        Me.lbl4score.TabIndex = 13
        Me.lbl4score.Text = "0"
        Me.lbl4score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3score
        '
        Me.lbl3score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3score.Location = New System.Drawing.Point(63, 214)
        Me.lbl3score.Name = "lbl3score"
        Me.lbl3score.Size = New System.Drawing.Size(71, 20)
        Me.lbl3score.TabIndex = 12
        Me.lbl3score.Text = "0"
        Me.lbl3score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2score
        '
        Me.lbl2score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2score.Location = New System.Drawing.Point(63, 174)
        Me.lbl2score.Name = "lbl2score"
        Me.lbl2score.Size = New System.Drawing.Size(71, 20)
        Me.lbl2score.TabIndex = 11
        Me.lbl2score.Text = "0"
        Me.lbl2score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1score
        '
        Me.lbl1score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1score.Location = New System.Drawing.Point(63, 133)
        Me.lbl1score.Name = "lbl1score"
        Me.lbl1score.Size = New System.Drawing.Size(71, 20)
        Me.lbl1score.TabIndex = 10
        Me.lbl1score.Text = "0"
        Me.lbl1score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbxName1
        '
        Me.tbxName1.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName1.Enabled = False
        Me.tbxName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName1.Location = New System.Drawing.Point(167, 133)
        Me.tbxName1.MaxLength = 30
        Me.tbxName1.Name = "tbxName1"
        Me.tbxName1.Size = New System.Drawing.Size(172, 19)
        Me.tbxName1.TabIndex = 19
        Me.tbxName1.Text = "---"
        Me.tbxName1.WordWrap = False
        '
        'tbxName2
        '
        Me.tbxName2.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName2.Enabled = False
        Me.tbxName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName2.Location = New System.Drawing.Point(167, 173)
        Me.tbxName2.MaxLength = 30
        Me.tbxName2.Name = "tbxName2"
        Me.tbxName2.Size = New System.Drawing.Size(172, 19)
        Me.tbxName2.TabIndex = 20
        Me.tbxName2.Text = "---"
        Me.tbxName2.WordWrap = False
        '
        'tbxName3
        '
        Me.tbxName3.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName3.Enabled = False
        Me.tbxName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName3.Location = New System.Drawing.Point(167, 213)
        Me.tbxName3.MaxLength = 30
        Me.tbxName3.Name = "tbxName3"
        Me.tbxName3.Size = New System.Drawing.Size(172, 19)
        Me.tbxName3.TabIndex = 21
        Me.tbxName3.Text = "---"
        Me.tbxName3.WordWrap = False
        '
        'tbxName4
        '
        Me.tbxName4.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName4.Enabled = False
        Me.tbxName4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName4.Location = New System.Drawing.Point(167, 253)
        Me.tbxName4.MaxLength = 30
        Me.tbxName4.Name = "tbxName4"
        Me.tbxName4.Size = New System.Drawing.Size(172, 19)
        Me.tbxName4.TabIndex = 22
        Me.tbxName4.Text = "---"
        Me.tbxName4.WordWrap = False
        '
        'tbxName5
        '
        Me.tbxName5.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName5.Enabled = False
        Me.tbxName5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName5.Location = New System.Drawing.Point(167, 293)
        Me.tbxName5.MaxLength = 30
        Me.tbxName5.Name = "tbxName5"
        Me.tbxName5.Size = New System.Drawing.Size(172, 19)
        Me.tbxName5.TabIndex = 23
        Me.tbxName5.Text = "---"
        Me.tbxName5.WordWrap = False
        '
        'tbxName6
        '
        Me.tbxName6.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName6.Enabled = False
        Me.tbxName6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName6.Location = New System.Drawing.Point(167, 333)
        Me.tbxName6.MaxLength = 30
        Me.tbxName6.Name = "tbxName6"
        Me.tbxName6.Size = New System.Drawing.Size(172, 19)
        Me.tbxName6.TabIndex = 24
        Me.tbxName6.Text = "---"
        Me.tbxName6.WordWrap = False
        '
        'tbxName7
        '
        Me.tbxName7.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName7.Enabled = False
        Me.tbxName7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName7.Location = New System.Drawing.Point(167, 373)
        Me.tbxName7.MaxLength = 30
        Me.tbxName7.Name = "tbxName7"
        Me.tbxName7.Size = New System.Drawing.Size(172, 19)
        Me.tbxName7.TabIndex = 25
        Me.tbxName7.Text = "---"
        Me.tbxName7.WordWrap = False
        '
        'tbxName8
        '
        Me.tbxName8.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName8.Enabled = False
        Me.tbxName8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName8.Location = New System.Drawing.Point(167, 413)
        Me.tbxName8.MaxLength = 30
        Me.tbxName8.Name = "tbxName8"
        Me.tbxName8.Size = New System.Drawing.Size(172, 19)
        Me.tbxName8.TabIndex = 26
        Me.tbxName8.Text = "---"
        Me.tbxName8.WordWrap = False
        '
        'tbxName9
        '
        Me.tbxName9.BackColor = System.Drawing.SystemColors.Info
        Me.tbxName9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxName9.Enabled = False
        Me.tbxName9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxName9.Location = New System.Drawing.Point(167, 453)
        Me.tbxName9.MaxLength = 30
        Me.tbxName9.Name = "tbxName9"
        Me.tbxName9.Size = New System.Drawing.Size(172, 19)
        Me.tbxName9.TabIndex = 27
        Me.tbxName9.Text = "---"
        Me.tbxName9.WordWrap = False
        '
        'lblScore
        '
        Me.lblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(63, 101)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(71, 20)
        Me.lblScore.TabIndex = 28
        Me.lblScore.Text = "Score"
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(153, 101)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(71, 20)
        Me.lblName.TabIndex = 29
        Me.lblName.Text = "Name"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSaveData
        '
        Me.btnSaveData.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnSaveData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveData.Location = New System.Drawing.Point(258, 483)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.Size = New System.Drawing.Size(81, 29)
        Me.btnSaveData.TabIndex = 30
        Me.btnSaveData.Text = "SAVE"
        Me.btnSaveData.UseVisualStyleBackColor = False
        Me.btnSaveData.Visible = False
        '
        'lblEnterName
        '
        Me.lblEnterName.AutoSize = True
        Me.lblEnterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterName.ForeColor = System.Drawing.Color.Red
        Me.lblEnterName.Location = New System.Drawing.Point(28, 491)
        Me.lblEnterName.Name = "lblEnterName"
        Me.lblEnterName.Size = New System.Drawing.Size(139, 20)
        Me.lblEnterName.TabIndex = 31
        Me.lblEnterName.Text = "enter your name"
        Me.lblEnterName.Visible = False
        '
        'btnRemoveScores
        '
        Me.btnRemoveScores.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnRemoveScores.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveScores.Location = New System.Drawing.Point(12, 528)
        Me.btnRemoveScores.Name = "btnRemoveScores"
        Me.btnRemoveScores.Size = New System.Drawing.Size(334, 36)
        Me.btnRemoveScores.TabIndex = 32
        Me.btnRemoveScores.Text = "click here to remove score(s)..."
        Me.btnRemoveScores.UseVisualStyleBackColor = False
        Me.btnRemoveScores.Visible = False
        '
        'frmHighScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(358, 574)
        Me.Controls.Add(Me.btnRemoveScores)
        Me.Controls.Add(Me.lblEnterName)
        Me.Controls.Add(Me.btnSaveData)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.tbxName9)
        Me.Controls.Add(Me.tbxName8)
        Me.Controls.Add(Me.tbxName7)
        Me.Controls.Add(Me.tbxName6)
        Me.Controls.Add(Me.tbxName5)
        Me.Controls.Add(Me.tbxName4)
        Me.Controls.Add(Me.tbxName3)
        Me.Controls.Add(Me.tbxName2)
        Me.Controls.Add(Me.tbxName1)
        Me.Controls.Add(Me.lbl9score)
        Me.Controls.Add(Me.lbl8score)
        Me.Controls.Add(Me.lbl7score)
        Me.Controls.Add(Me.lbl6score)
        Me.Controls.Add(Me.lbl5score)
        Me.Controls.Add(Me.lbl4score)
        Me.Controls.Add(Me.lbl3score)
        Me.Controls.Add(Me.lbl2score)
        Me.Controls.Add(Me.lbl1score)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblHighScores)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHighScores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FINDING TREASURE™  -  Death Valley - Hall of Fame"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHighScores As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl9score As System.Windows.Forms.Label
    Friend WithEvents lbl8score As System.Windows.Forms.Label
    Friend WithEvents lbl7score As System.Windows.Forms.Label
    Friend WithEvents lbl6score As System.Windows.Forms.Label
    Friend WithEvents lbl5score As System.Windows.Forms.Label
    Friend WithEvents lbl4score As System.Windows.Forms.Label
    Friend WithEvents lbl3score As System.Windows.Forms.Label
    Friend WithEvents lbl2score As System.Windows.Forms.Label
    Friend WithEvents lbl1score As System.Windows.Forms.Label
    Friend WithEvents tbxName1 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName2 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName3 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName4 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName5 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName6 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName7 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName8 As System.Windows.Forms.TextBox
    Friend WithEvents tbxName9 As System.Windows.Forms.TextBox
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnSaveData As System.Windows.Forms.Button
    Friend WithEvents lblEnterName As System.Windows.Forms.Label
    Friend WithEvents btnRemoveScores As System.Windows.Forms.Button
End Class
