<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeathValley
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeathValley))
        Me.lblFindingTreasure = New System.Windows.Forms.Label()
        Me.lblYourClaim = New System.Windows.Forms.Label()
        Me.lblClaimInfo = New System.Windows.Forms.Label()
        Me.lblMoveable = New System.Windows.Forms.Label()
        Me.pnlSummary = New System.Windows.Forms.Panel()
        Me.lblTreasure13Value = New System.Windows.Forms.Label()
        Me.lblTreasure13Size = New System.Windows.Forms.Label()
        Me.lblTreasure13 = New System.Windows.Forms.Label()
        Me.lblTreasure12Value = New System.Windows.Forms.Label()
        Me.lblTreasure12Size = New System.Windows.Forms.Label()
        Me.lblTreasure12 = New System.Windows.Forms.Label()
        Me.lblTreasure11Value = New System.Windows.Forms.Label()
        Me.lblTreasure11Size = New System.Windows.Forms.Label()
        Me.lblTreasure11 = New System.Windows.Forms.Label()
        Me.lblDigs = New System.Windows.Forms.Label()
        Me.pbxTreasureFound = New System.Windows.Forms.PictureBox()
        Me.lblDollars = New System.Windows.Forms.Label()
        Me.lblTotalTreasure = New System.Windows.Forms.Label()
        Me.lblTreasure10Value = New System.Windows.Forms.Label()
        Me.lblTreasure10Size = New System.Windows.Forms.Label()
        Me.lblTreasure10 = New System.Windows.Forms.Label()
        Me.lblTreasure9Value = New System.Windows.Forms.Label()
        Me.lblTreasure9Size = New System.Windows.Forms.Label()
        Me.lblTreasure9 = New System.Windows.Forms.Label()
        Me.lblTreasure8Value = New System.Windows.Forms.Label()
        Me.lblTreasure8Size = New System.Windows.Forms.Label()
        Me.lblTreasure8 = New System.Windows.Forms.Label()
        Me.lblTreasure7Value = New System.Windows.Forms.Label()
        Me.lblTreasure7Size = New System.Windows.Forms.Label()
        Me.lblTreasure7 = New System.Windows.Forms.Label()
        Me.lblTreasure6Value = New System.Windows.Forms.Label()
        Me.lblTreasure6Size = New System.Windows.Forms.Label()
        Me.lblTreasure6 = New System.Windows.Forms.Label()
        Me.lblTreasure5Value = New System.Windows.Forms.Label()
        Me.lblTreasure5Size = New System.Windows.Forms.Label()
        Me.lblTreasure5 = New System.Windows.Forms.Label()
        Me.lblTreasure4Value = New System.Windows.Forms.Label()
        Me.lblTreasure4Size = New System.Windows.Forms.Label()
        Me.lblTreasure4 = New System.Windows.Forms.Label()
        Me.lblTreasure3Value = New System.Windows.Forms.Label()
        Me.lblTreasure3Size = New System.Windows.Forms.Label()
        Me.lblTreasure3 = New System.Windows.Forms.Label()
        Me.lblTreasure2Value = New System.Windows.Forms.Label()
        Me.lblTreasure2Size = New System.Windows.Forms.Label()
        Me.lblTreasure2 = New System.Windows.Forms.Label()
        Me.lblTreasure1Value = New System.Windows.Forms.Label()
        Me.lblTreasure1Size = New System.Windows.Forms.Label()
        Me.lblTreasure1 = New System.Windows.Forms.Label()
        Me.lblYOUfound = New System.Windows.Forms.Label()
        Me.lblLocationsDugText = New System.Windows.Forms.Label()
        Me.lblLocationsDug = New System.Windows.Forms.Label()
        Me.lblHuntOver = New System.Windows.Forms.Label()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.lblSize = New System.Windows.Forms.Label()
        Me.lblitemFound = New System.Windows.Forms.Label()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.lblSummary = New System.Windows.Forms.Label()
        Me.pnlPictures = New System.Windows.Forms.Panel()
        Me.pb13 = New System.Windows.Forms.PictureBox()
        Me.pb12 = New System.Windows.Forms.PictureBox()
        Me.pb11 = New System.Windows.Forms.PictureBox()
        Me.pb10 = New System.Windows.Forms.PictureBox()
        Me.pb9 = New System.Windows.Forms.PictureBox()
        Me.pb8 = New System.Windows.Forms.PictureBox()
        Me.pb7 = New System.Windows.Forms.PictureBox()
        Me.pb6 = New System.Windows.Forms.PictureBox()
        Me.pb5 = New System.Windows.Forms.PictureBox()
        Me.pb4 = New System.Windows.Forms.PictureBox()
        Me.pb3 = New System.Windows.Forms.PictureBox()
        Me.pb2 = New System.Windows.Forms.PictureBox()
        Me.pb1 = New System.Windows.Forms.PictureBox()
        Me.lblDeeper = New System.Windows.Forms.Label()
        Me.lblSuccessfulHunt = New System.Windows.Forms.Label()
        Me.QUIT = New System.Windows.Forms.Label()
        Me.lblSaveImage = New System.Windows.Forms.Label()
        Me.btnPlayAgain = New System.Windows.Forms.Button()
        Me.btnMute = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlSummary.SuspendLayout()
        CType(Me.pbxTreasureFound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPictures.SuspendLayout()
        CType(Me.pb13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFindingTreasure
        '
        Me.lblFindingTreasure.AutoSize = True
        Me.lblFindingTreasure.BackColor = System.Drawing.Color.Transparent
        Me.lblFindingTreasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFindingTreasure.ForeColor = System.Drawing.Color.Red
        Me.lblFindingTreasure.Location = New System.Drawing.Point(12, 14)
        Me.lblFindingTreasure.Name = "lblFindingTreasure"
        Me.lblFindingTreasure.Size = New System.Drawing.Size(319, 31)
        Me.lblFindingTreasure.TabIndex = 0
        Me.lblFindingTreasure.Text = "FINDING TREASURE™"
        '
        'lblYourClaim
        '
        Me.lblYourClaim.AutoSize = True
        Me.lblYourClaim.BackColor = System.Drawing.Color.Transparent
        Me.lblYourClaim.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourClaim.ForeColor = System.Drawing.Color.Yellow
        Me.lblYourClaim.Location = New System.Drawing.Point(340, 45)
        Me.lblYourClaim.Name = "lblYourClaim"
        Me.lblYourClaim.Size = New System.Drawing.Size(269, 25)
        Me.lblYourClaim.TabIndex = 1
        Me.lblYourClaim.Text = "Your Death Valley Claim"
        '
        'lblClaimInfo
        '
        Me.lblClaimInfo.AutoSize = True
        Me.lblClaimInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblClaimInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaimInfo.ForeColor = System.Drawing.Color.Yellow
        Me.lblClaimInfo.Location = New System.Drawing.Point(341, 94)
        Me.lblClaimInfo.Name = "lblClaimInfo"
        Me.lblClaimInfo.Size = New System.Drawing.Size(597, 180)
        Me.lblClaimInfo.TabIndex = 2
        Me.lblClaimInfo.Text = resources.GetString("lblClaimInfo.Text")
        '
        'lblMoveable
        '
        Me.lblMoveable.BackColor = System.Drawing.Color.Transparent
        Me.lblMoveable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMoveable.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoveable.ForeColor = System.Drawing.Color.Yellow
        Me.lblMoveable.Location = New System.Drawing.Point(511, 315)
        Me.lblMoveable.Name = "lblMoveable"
        Me.lblMoveable.Size = New System.Drawing.Size(40, 40)
        Me.lblMoveable.TabIndex = 3
        Me.lblMoveable.Text = "X"
        Me.lblMoveable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSummary
        '
        Me.pnlSummary.BackColor = System.Drawing.SystemColors.Info
        Me.pnlSummary.Controls.Add(Me.lblTreasure13Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure13Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure13)
        Me.pnlSummary.Controls.Add(Me.lblTreasure12Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure12Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure12)
        Me.pnlSummary.Controls.Add(Me.lblTreasure11Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure11Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure11)
        Me.pnlSummary.Controls.Add(Me.lblDigs)
        Me.pnlSummary.Controls.Add(Me.pbxTreasureFound)
        Me.pnlSummary.Controls.Add(Me.lblDollars)
        Me.pnlSummary.Controls.Add(Me.lblTotalTreasure)
        Me.pnlSummary.Controls.Add(Me.lblTreasure10Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure10Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure10)
        Me.pnlSummary.Controls.Add(Me.lblTreasure9Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure9Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure9)
        Me.pnlSummary.Controls.Add(Me.lblTreasure8Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure8Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure8)
        Me.pnlSummary.Controls.Add(Me.lblTreasure7Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure7Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure7)
        Me.pnlSummary.Controls.Add(Me.lblTreasure6Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure6Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure6)
        Me.pnlSummary.Controls.Add(Me.lblTreasure5Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure5Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure5)
        Me.pnlSummary.Controls.Add(Me.lblTreasure4Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure4Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure4)
        Me.pnlSummary.Controls.Add(Me.lblTreasure3Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure3Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure3)
        Me.pnlSummary.Controls.Add(Me.lblTreasure2Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure2Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure2)
        Me.pnlSummary.Controls.Add(Me.lblTreasure1Value)
        Me.pnlSummary.Controls.Add(Me.lblTreasure1Size)
        Me.pnlSummary.Controls.Add(Me.lblTreasure1)
        Me.pnlSummary.Controls.Add(Me.lblYOUfound)
        Me.pnlSummary.Controls.Add(Me.lblLocationsDugText)
        Me.pnlSummary.Controls.Add(Me.lblLocationsDug)
        Me.pnlSummary.Controls.Add(Me.lblHuntOver)
        Me.pnlSummary.Controls.Add(Me.lblValue)
        Me.pnlSummary.Controls.Add(Me.lblSize)
        Me.pnlSummary.Controls.Add(Me.lblitemFound)
        Me.pnlSummary.Controls.Add(Me.lbldate)
        Me.pnlSummary.Controls.Add(Me.lblSummary)
        Me.pnlSummary.Location = New System.Drawing.Point(1073, 0)
        Me.pnlSummary.Name = "pnlSummary"
        Me.pnlSummary.Size = New System.Drawing.Size(214, 536)
        Me.pnlSummary.TabIndex = 4
        '
        'lblTreasure13Value
        '
        Me.lblTreasure13Value.AutoSize = True
        Me.lblTreasure13Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure13Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure13Value.Location = New System.Drawing.Point(147, 370)
        Me.lblTreasure13Value.Name = "lblTreasure13Value"
        Me.lblTreasure13Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure13Value.TabIndex = 51
        Me.lblTreasure13Value.Text = "---"
        Me.lblTreasure13Value.Visible = False
        '
        'lblTreasure13Size
        '
        Me.lblTreasure13Size.AutoSize = True
        Me.lblTreasure13Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure13Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure13Size.Location = New System.Drawing.Point(83, 370)
        Me.lblTreasure13Size.Name = "lblTreasure13Size"
        Me.lblTreasure13Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure13Size.TabIndex = 50
        Me.lblTreasure13Size.Text = "---"
        Me.lblTreasure13Size.Visible = False
        '
        'lblTreasure13
        '
        Me.lblTreasure13.AutoSize = True
        Me.lblTreasure13.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure13.Location = New System.Drawing.Point(12, 370)
        Me.lblTreasure13.Name = "lblTreasure13"
        Me.lblTreasure13.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure13.TabIndex = 49
        Me.lblTreasure13.Text = "---"
        Me.lblTreasure13.Visible = False
        '
        'lblTreasure12Value
        '
        Me.lblTreasure12Value.AutoSize = True
        Me.lblTreasure12Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure12Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure12Value.Location = New System.Drawing.Point(147, 347)
        Me.lblTreasure12Value.Name = "lblTreasure12Value"
        Me.lblTreasure12Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure12Value.TabIndex = 48
        Me.lblTreasure12Value.Text = "---"
        Me.lblTreasure12Value.Visible = False
        '
        'lblTreasure12Size
        '
        Me.lblTreasure12Size.AutoSize = True
        Me.lblTreasure12Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure12Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure12Size.Location = New System.Drawing.Point(83, 347)
        Me.lblTreasure12Size.Name = "lblTreasure12Size"
        Me.lblTreasure12Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure12Size.TabIndex = 47
        Me.lblTreasure12Size.Text = "---"
        Me.lblTreasure12Size.Visible = False
        '
        'lblTreasure12
        '
        Me.lblTreasure12.AutoSize = True
        Me.lblTreasure12.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure12.Location = New System.Drawing.Point(12, 347)
        Me.lblTreasure12.Name = "lblTreasure12"
        Me.lblTreasure12.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure12.TabIndex = 46
        Me.lblTreasure12.Text = "---"
        Me.lblTreasure12.Visible = False
        '
        'lblTreasure11Value
        '
        Me.lblTreasure11Value.AutoSize = True
        Me.lblTreasure11Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure11Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure11Value.Location = New System.Drawing.Point(147, 324)
        Me.lblTreasure11Value.Name = "lblTreasure11Value"
        Me.lblTreasure11Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure11Value.TabIndex = 45
        Me.lblTreasure11Value.Text = "---"
        Me.lblTreasure11Value.Visible = False
        '
        'lblTreasure11Size
        '
        Me.lblTreasure11Size.AutoSize = True
        Me.lblTreasure11Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure11Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure11Size.Location = New System.Drawing.Point(83, 324)
        Me.lblTreasure11Size.Name = "lblTreasure11Size"
        Me.lblTreasure11Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure11Size.TabIndex = 44
        Me.lblTreasure11Size.Text = "---"
        Me.lblTreasure11Size.Visible = False
        '
        'lblTreasure11
        '
        Me.lblTreasure11.AutoSize = True
        Me.lblTreasure11.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure11.Location = New System.Drawing.Point(12, 324)
        Me.lblTreasure11.Name = "lblTreasure11"
        Me.lblTreasure11.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure11.TabIndex = 43
        Me.lblTreasure11.Text = "---"
        Me.lblTreasure11.Visible = False
        '
        'lblDigs
        '
        Me.lblDigs.AutoSize = True
        Me.lblDigs.BackColor = System.Drawing.Color.Transparent
        Me.lblDigs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDigs.ForeColor = System.Drawing.Color.Blue
        Me.lblDigs.Location = New System.Drawing.Point(140, 32)
        Me.lblDigs.Name = "lblDigs"
        Me.lblDigs.Size = New System.Drawing.Size(19, 13)
        Me.lblDigs.TabIndex = 42
        Me.lblDigs.Text = "10"
        Me.lblDigs.Visible = False
        '
        'pbxTreasureFound
        '
        Me.pbxTreasureFound.Location = New System.Drawing.Point(15, 422)
        Me.pbxTreasureFound.Name = "pbxTreasureFound"
        Me.pbxTreasureFound.Size = New System.Drawing.Size(165, 75)
        Me.pbxTreasureFound.TabIndex = 41
        Me.pbxTreasureFound.TabStop = False
        '
        'lblDollars
        '
        Me.lblDollars.AutoSize = True
        Me.lblDollars.BackColor = System.Drawing.Color.Transparent
        Me.lblDollars.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDollars.ForeColor = System.Drawing.Color.Blue
        Me.lblDollars.Location = New System.Drawing.Point(12, 396)
        Me.lblDollars.Name = "lblDollars"
        Me.lblDollars.Size = New System.Drawing.Size(75, 13)
        Me.lblDollars.TabIndex = 40
        Me.lblDollars.Text = "Dollars earned"
        '
        'lblTotalTreasure
        '
        Me.lblTotalTreasure.AutoSize = True
        Me.lblTotalTreasure.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalTreasure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTreasure.ForeColor = System.Drawing.Color.Blue
        Me.lblTotalTreasure.Location = New System.Drawing.Point(107, 396)
        Me.lblTotalTreasure.Name = "lblTotalTreasure"
        Me.lblTotalTreasure.Size = New System.Drawing.Size(16, 13)
        Me.lblTotalTreasure.TabIndex = 39
        Me.lblTotalTreasure.Text = "---"
        '
        'lblTreasure10Value
        '
        Me.lblTreasure10Value.AutoSize = True
        Me.lblTreasure10Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure10Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure10Value.Location = New System.Drawing.Point(147, 301)
        Me.lblTreasure10Value.Name = "lblTreasure10Value"
        Me.lblTreasure10Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure10Value.TabIndex = 38
        Me.lblTreasure10Value.Text = "---"
        Me.lblTreasure10Value.Visible = False
        '
        'lblTreasure10Size
        '
        Me.lblTreasure10Size.AutoSize = True
        Me.lblTreasure10Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure10Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure10Size.Location = New System.Drawing.Point(83, 301)
        Me.lblTreasure10Size.Name = "lblTreasure10Size"
        Me.lblTreasure10Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure10Size.TabIndex = 37
        Me.lblTreasure10Size.Text = "---"
        Me.lblTreasure10Size.Visible = False
        '
        'lblTreasure10
        '
        Me.lblTreasure10.AutoSize = True
        Me.lblTreasure10.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure10.Location = New System.Drawing.Point(12, 301)
        Me.lblTreasure10.Name = "lblTreasure10"
        Me.lblTreasure10.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure10.TabIndex = 36
        Me.lblTreasure10.Text = "---"
        Me.lblTreasure10.Visible = False
        '
        'lblTreasure9Value
        '
        Me.lblTreasure9Value.AutoSize = True
        Me.lblTreasure9Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure9Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure9Value.Location = New System.Drawing.Point(147, 278)
        Me.lblTreasure9Value.Name = "lblTreasure9Value"
        Me.lblTreasure9Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure9Value.TabIndex = 35
        Me.lblTreasure9Value.Text = "---"
        Me.lblTreasure9Value.Visible = False
        '
        'lblTreasure9Size
        '
        Me.lblTreasure9Size.AutoSize = True
        Me.lblTreasure9Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure9Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure9Size.Location = New System.Drawing.Point(83, 278)
        Me.lblTreasure9Size.Name = "lblTreasure9Size"
        Me.lblTreasure9Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure9Size.TabIndex = 34
        Me.lblTreasure9Size.Text = "---"
        Me.lblTreasure9Size.Visible = False
        '
        'lblTreasure9
        '
        Me.lblTreasure9.AutoSize = True
        Me.lblTreasure9.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure9.Location = New System.Drawing.Point(12, 278)
        Me.lblTreasure9.Name = "lblTreasure9"
        Me.lblTreasure9.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure9.TabIndex = 33
        Me.lblTreasure9.Text = "---"
        Me.lblTreasure9.Visible = False
        '
        'lblTreasure8Value
        '
        Me.lblTreasure8Value.AutoSize = True
        Me.lblTreasure8Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure8Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure8Value.Location = New System.Drawing.Point(147, 255)
        Me.lblTreasure8Value.Name = "lblTreasure8Value"
        Me.lblTreasure8Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure8Value.TabIndex = 32
        Me.lblTreasure8Value.Text = "---"
        Me.lblTreasure8Value.Visible = False
        '
        'lblTreasure8Size
        '
        Me.lblTreasure8Size.AutoSize = True
        Me.lblTreasure8Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure8Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure8Size.Location = New System.Drawing.Point(83, 255)
        Me.lblTreasure8Size.Name = "lblTreasure8Size"
        Me.lblTreasure8Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure8Size.TabIndex = 31
        Me.lblTreasure8Size.Text = "---"
        Me.lblTreasure8Size.Visible = False
        '
        'lblTreasure8
        '
        Me.lblTreasure8.AutoSize = True
        Me.lblTreasure8.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure8.Location = New System.Drawing.Point(12, 255)
        Me.lblTreasure8.Name = "lblTreasure8"
        Me.lblTreasure8.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure8.TabIndex = 30
        Me.lblTreasure8.Text = "---"
        Me.lblTreasure8.Visible = False
        '
        'lblTreasure7Value
        '
        Me.lblTreasure7Value.AutoSize = True
        Me.lblTreasure7Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure7Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure7Value.Location = New System.Drawing.Point(147, 232)
        Me.lblTreasure7Value.Name = "lblTreasure7Value"
        Me.lblTreasure7Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure7Value.TabIndex = 29
        Me.lblTreasure7Value.Text = "---"
        Me.lblTreasure7Value.Visible = False
        '
        'lblTreasure7Size
        '
        Me.lblTreasure7Size.AutoSize = True
        Me.lblTreasure7Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure7Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure7Size.Location = New System.Drawing.Point(83, 232)
        Me.lblTreasure7Size.Name = "lblTreasure7Size"
        Me.lblTreasure7Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure7Size.TabIndex = 28
        Me.lblTreasure7Size.Text = "---"
        Me.lblTreasure7Size.Visible = False
        '
        'lblTreasure7
        '
        Me.lblTreasure7.AutoSize = True
        Me.lblTreasure7.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure7.Location = New System.Drawing.Point(12, 232)
        Me.lblTreasure7.Name = "lblTreasure7"
        Me.lblTreasure7.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure7.TabIndex = 27
        Me.lblTreasure7.Text = "---"
        Me.lblTreasure7.Visible = False
        '
        'lblTreasure6Value
        '
        Me.lblTreasure6Value.AutoSize = True
        Me.lblTreasure6Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure6Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure6Value.Location = New System.Drawing.Point(147, 209)
        Me.lblTreasure6Value.Name = "lblTreasure6Value"
        Me.lblTreasure6Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure6Value.TabIndex = 26
        Me.lblTreasure6Value.Text = "---"
        Me.lblTreasure6Value.Visible = False
        '
        'lblTreasure6Size
        '
        Me.lblTreasure6Size.AutoSize = True
        Me.lblTreasure6Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure6Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure6Size.Location = New System.Drawing.Point(83, 209)
        Me.lblTreasure6Size.Name = "lblTreasure6Size"
        Me.lblTreasure6Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure6Size.TabIndex = 25
        Me.lblTreasure6Size.Text = "---"
        Me.lblTreasure6Size.Visible = False
        '
        'lblTreasure6
        '
        Me.lblTreasure6.AutoSize = True
        Me.lblTreasure6.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure6.Location = New System.Drawing.Point(12, 209)
        Me.lblTreasure6.Name = "lblTreasure6"
        Me.lblTreasure6.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure6.TabIndex = 24
        Me.lblTreasure6.Text = "---"
        Me.lblTreasure6.Visible = False
        '
        'lblTreasure5Value
        '
        Me.lblTreasure5Value.AutoSize = True
        Me.lblTreasure5Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure5Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure5Value.Location = New System.Drawing.Point(147, 186)
        Me.lblTreasure5Value.Name = "lblTreasure5Value"
        Me.lblTreasure5Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure5Value.TabIndex = 23
        Me.lblTreasure5Value.Text = "---"
        Me.lblTreasure5Value.Visible = False
        '
        'lblTreasure5Size
        '
        Me.lblTreasure5Size.AutoSize = True
        Me.lblTreasure5Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure5Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure5Size.Location = New System.Drawing.Point(83, 186)
        Me.lblTreasure5Size.Name = "lblTreasure5Size"
        Me.lblTreasure5Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure5Size.TabIndex = 22
        Me.lblTreasure5Size.Text = "---"
        Me.lblTreasure5Size.Visible = False
        '
        'lblTreasure5
        '
        Me.lblTreasure5.AutoSize = True
        Me.lblTreasure5.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure5.Location = New System.Drawing.Point(12, 186)
        Me.lblTreasure5.Name = "lblTreasure5"
        Me.lblTreasure5.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure5.TabIndex = 21
        Me.lblTreasure5.Text = "---"
        Me.lblTreasure5.Visible = False
        '
        'lblTreasure4Value
        '
        Me.lblTreasure4Value.AutoSize = True
        Me.lblTreasure4Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure4Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure4Value.Location = New System.Drawing.Point(147, 163)
        Me.lblTreasure4Value.Name = "lblTreasure4Value"
        Me.lblTreasure4Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure4Value.TabIndex = 20
        Me.lblTreasure4Value.Text = "---"
        Me.lblTreasure4Value.Visible = False
        '
        'lblTreasure4Size
        '
        Me.lblTreasure4Size.AutoSize = True
        Me.lblTreasure4Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure4Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure4Size.Location = New System.Drawing.Point(83, 163)
        Me.lblTreasure4Size.Name = "lblTreasure4Size"
        Me.lblTreasure4Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure4Size.TabIndex = 19
        Me.lblTreasure4Size.Text = "---"
        Me.lblTreasure4Size.Visible = False
        '
        'lblTreasure4
        '
        Me.lblTreasure4.AutoSize = True
        Me.lblTreasure4.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure4.Location = New System.Drawing.Point(12, 163)
        Me.lblTreasure4.Name = "lblTreasure4"
        Me.lblTreasure4.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure4.TabIndex = 18
        Me.lblTreasure4.Text = "---"
        Me.lblTreasure4.Visible = False
        '
        'lblTreasure3Value
        '
        Me.lblTreasure3Value.AutoSize = True
        Me.lblTreasure3Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure3Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure3Value.Location = New System.Drawing.Point(147, 140)
        Me.lblTreasure3Value.Name = "lblTreasure3Value"
        Me.lblTreasure3Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure3Value.TabIndex = 17
        Me.lblTreasure3Value.Text = "---"
        Me.lblTreasure3Value.Visible = False
        '
        'lblTreasure3Size
        '
        Me.lblTreasure3Size.AutoSize = True
        Me.lblTreasure3Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure3Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure3Size.Location = New System.Drawing.Point(83, 140)
        Me.lblTreasure3Size.Name = "lblTreasure3Size"
        Me.lblTreasure3Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure3Size.TabIndex = 16
        Me.lblTreasure3Size.Text = "---"
        Me.lblTreasure3Size.Visible = False
        '
        'lblTreasure3
        '
        Me.lblTreasure3.AutoSize = True
        Me.lblTreasure3.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure3.Location = New System.Drawing.Point(12, 140)
        Me.lblTreasure3.Name = "lblTreasure3"
        Me.lblTreasure3.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure3.TabIndex = 15
        Me.lblTreasure3.Text = "---"
        Me.lblTreasure3.Visible = False
        '
        'lblTreasure2Value
        '
        Me.lblTreasure2Value.AutoSize = True
        Me.lblTreasure2Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure2Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure2Value.Location = New System.Drawing.Point(147, 117)
        Me.lblTreasure2Value.Name = "lblTreasure2Value"
        Me.lblTreasure2Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure2Value.TabIndex = 14
        Me.lblTreasure2Value.Text = "---"
        Me.lblTreasure2Value.Visible = False
        '
        'lblTreasure2Size
        '
        Me.lblTreasure2Size.AutoSize = True
        Me.lblTreasure2Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure2Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure2Size.Location = New System.Drawing.Point(83, 117)
        Me.lblTreasure2Size.Name = "lblTreasure2Size"
        Me.lblTreasure2Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure2Size.TabIndex = 13
        Me.lblTreasure2Size.Text = "---"
        Me.lblTreasure2Size.Visible = False
        '
        'lblTreasure2
        '
        Me.lblTreasure2.AutoSize = True
        Me.lblTreasure2.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure2.Location = New System.Drawing.Point(12, 117)
        Me.lblTreasure2.Name = "lblTreasure2"
        Me.lblTreasure2.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure2.TabIndex = 12
        Me.lblTreasure2.Text = "---"
        Me.lblTreasure2.Visible = False
        '
        'lblTreasure1Value
        '
        Me.lblTreasure1Value.AutoSize = True
        Me.lblTreasure1Value.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure1Value.Location = New System.Drawing.Point(147, 94)
        Me.lblTreasure1Value.Name = "lblTreasure1Value"
        Me.lblTreasure1Value.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure1Value.TabIndex = 11
        Me.lblTreasure1Value.Text = "---"
        Me.lblTreasure1Value.Visible = False
        '
        'lblTreasure1Size
        '
        Me.lblTreasure1Size.AutoSize = True
        Me.lblTreasure1Size.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure1Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure1Size.Location = New System.Drawing.Point(83, 94)
        Me.lblTreasure1Size.Name = "lblTreasure1Size"
        Me.lblTreasure1Size.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure1Size.TabIndex = 10
        Me.lblTreasure1Size.Text = "---"
        Me.lblTreasure1Size.Visible = False
        '
        'lblTreasure1
        '
        Me.lblTreasure1.AutoSize = True
        Me.lblTreasure1.BackColor = System.Drawing.Color.Transparent
        Me.lblTreasure1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreasure1.Location = New System.Drawing.Point(12, 94)
        Me.lblTreasure1.Name = "lblTreasure1"
        Me.lblTreasure1.Size = New System.Drawing.Size(16, 13)
        Me.lblTreasure1.TabIndex = 9
        Me.lblTreasure1.Text = "---"
        Me.lblTreasure1.Visible = False
        '
        'lblYOUfound
        '
        Me.lblYOUfound.AutoSize = True
        Me.lblYOUfound.BackColor = System.Drawing.Color.Transparent
        Me.lblYOUfound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYOUfound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYOUfound.ForeColor = System.Drawing.Color.Black
        Me.lblYOUfound.Location = New System.Drawing.Point(15, 54)
        Me.lblYOUfound.Name = "lblYOUfound"
        Me.lblYOUfound.Size = New System.Drawing.Size(170, 28)
        Me.lblYOUfound.TabIndex = 8
        Me.lblYOUfound.Text = "CONGRATULATIONS!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You found these treasures..."
        Me.lblYOUfound.Visible = False
        '
        'lblLocationsDugText
        '
        Me.lblLocationsDugText.AutoSize = True
        Me.lblLocationsDugText.BackColor = System.Drawing.Color.Transparent
        Me.lblLocationsDugText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocationsDugText.ForeColor = System.Drawing.Color.Blue
        Me.lblLocationsDugText.Location = New System.Drawing.Point(34, 32)
        Me.lblLocationsDugText.Name = "lblLocationsDugText"
        Me.lblLocationsDugText.Size = New System.Drawing.Size(100, 13)
        Me.lblLocationsDugText.TabIndex = 7
        Me.lblLocationsDugText.Text = "locations dug out of"
        Me.lblLocationsDugText.Visible = False
        '
        'lblLocationsDug
        '
        Me.lblLocationsDug.AutoSize = True
        Me.lblLocationsDug.BackColor = System.Drawing.Color.Transparent
        Me.lblLocationsDug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocationsDug.ForeColor = System.Drawing.Color.Blue
        Me.lblLocationsDug.Location = New System.Drawing.Point(12, 32)
        Me.lblLocationsDug.Name = "lblLocationsDug"
        Me.lblLocationsDug.Size = New System.Drawing.Size(16, 13)
        Me.lblLocationsDug.TabIndex = 6
        Me.lblLocationsDug.Text = "---"
        Me.lblLocationsDug.Visible = False
        '
        'lblHuntOver
        '
        Me.lblHuntOver.AutoSize = True
        Me.lblHuntOver.BackColor = System.Drawing.Color.Transparent
        Me.lblHuntOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHuntOver.ForeColor = System.Drawing.Color.Red
        Me.lblHuntOver.Location = New System.Drawing.Point(34, 452)
        Me.lblHuntOver.Name = "lblHuntOver"
        Me.lblHuntOver.Size = New System.Drawing.Size(129, 13)
        Me.lblHuntOver.TabIndex = 5
        Me.lblHuntOver.Text = "THIS HUNT IS OVER"
        Me.lblHuntOver.Visible = False
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.BackColor = System.Drawing.Color.Transparent
        Me.lblValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.Location = New System.Drawing.Point(117, 523)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(33, 13)
        Me.lblValue.TabIndex = 4
        Me.lblValue.Text = "value"
        Me.lblValue.Visible = False
        '
        'lblSize
        '
        Me.lblSize.AutoSize = True
        Me.lblSize.BackColor = System.Drawing.Color.Transparent
        Me.lblSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSize.Location = New System.Drawing.Point(12, 522)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(25, 13)
        Me.lblSize.TabIndex = 3
        Me.lblSize.Text = "size"
        Me.lblSize.Visible = False
        '
        'lblitemFound
        '
        Me.lblitemFound.AutoSize = True
        Me.lblitemFound.BackColor = System.Drawing.Color.Transparent
        Me.lblitemFound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitemFound.ForeColor = System.Drawing.Color.Blue
        Me.lblitemFound.Location = New System.Drawing.Point(12, 503)
        Me.lblitemFound.Name = "lblitemFound"
        Me.lblitemFound.Size = New System.Drawing.Size(84, 13)
        Me.lblitemFound.TabIndex = 2
        Me.lblitemFound.Text = "no treasure here"
        Me.lblitemFound.Visible = False
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.BackColor = System.Drawing.Color.Transparent
        Me.lbldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate.Location = New System.Drawing.Point(68, 9)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(28, 13)
        Me.lbldate.TabIndex = 1
        Me.lbldate.Text = "date"
        '
        'lblSummary
        '
        Me.lblSummary.AutoSize = True
        Me.lblSummary.BackColor = System.Drawing.Color.Transparent
        Me.lblSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummary.Location = New System.Drawing.Point(12, 9)
        Me.lblSummary.Name = "lblSummary"
        Me.lblSummary.Size = New System.Drawing.Size(50, 13)
        Me.lblSummary.TabIndex = 0
        Me.lblSummary.Text = "Summary"
        '
        'pnlPictures
        '
        Me.pnlPictures.BackColor = System.Drawing.SystemColors.Info
        Me.pnlPictures.Controls.Add(Me.pb13)
        Me.pnlPictures.Controls.Add(Me.pb12)
        Me.pnlPictures.Controls.Add(Me.pb11)
        Me.pnlPictures.Controls.Add(Me.pb10)
        Me.pnlPictures.Controls.Add(Me.pb9)
        Me.pnlPictures.Controls.Add(Me.pb8)
        Me.pnlPictures.Controls.Add(Me.pb7)
        Me.pnlPictures.Controls.Add(Me.pb6)
        Me.pnlPictures.Controls.Add(Me.pb5)
        Me.pnlPictures.Controls.Add(Me.pb4)
        Me.pnlPictures.Controls.Add(Me.pb3)
        Me.pnlPictures.Controls.Add(Me.pb2)
        Me.pnlPictures.Controls.Add(Me.pb1)
        Me.pnlPictures.Location = New System.Drawing.Point(0, 535)
        Me.pnlPictures.Name = "pnlPictures"
        Me.pnlPictures.Size = New System.Drawing.Size(1287, 156)
        Me.pnlPictures.TabIndex = 5
        '
        'pb13
        '
        Me.pb13.Location = New System.Drawing.Point(941, 81)
        Me.pb13.Name = "pb13"
        Me.pb13.Size = New System.Drawing.Size(165, 75)
        Me.pb13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb13.TabIndex = 54
        Me.pb13.TabStop = False
        '
        'pb12
        '
        Me.pb12.Location = New System.Drawing.Point(770, 81)
        Me.pb12.Name = "pb12"
        Me.pb12.Size = New System.Drawing.Size(165, 75)
        Me.pb12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb12.TabIndex = 53
        Me.pb12.TabStop = False
        '
        'pb11
        '
        Me.pb11.Location = New System.Drawing.Point(599, 81)
        Me.pb11.Name = "pb11"
        Me.pb11.Size = New System.Drawing.Size(165, 75)
        Me.pb11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb11.TabIndex = 52
        Me.pb11.TabStop = False
        '
        'pb10
        '
        Me.pb10.Location = New System.Drawing.Point(428, 81)
        Me.pb10.Name = "pb10"
        Me.pb10.Size = New System.Drawing.Size(165, 75)
        Me.pb10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb10.TabIndex = 51
        Me.pb10.TabStop = False
        '
        'pb9
        '
        Me.pb9.Location = New System.Drawing.Point(257, 81)
        Me.pb9.Name = "pb9"
        Me.pb9.Size = New System.Drawing.Size(165, 75)
        Me.pb9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb9.TabIndex = 50
        Me.pb9.TabStop = False
        '
        'pb8
        '
        Me.pb8.Location = New System.Drawing.Point(86, 81)
        Me.pb8.Name = "pb8"
        Me.pb8.Size = New System.Drawing.Size(165, 75)
        Me.pb8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb8.TabIndex = 49
        Me.pb8.TabStop = False
        '
        'pb7
        '
        Me.pb7.Location = New System.Drawing.Point(1029, 3)
        Me.pb7.Name = "pb7"
        Me.pb7.Size = New System.Drawing.Size(165, 75)
        Me.pb7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb7.TabIndex = 48
        Me.pb7.TabStop = False
        '
        'pb6
        '
        Me.pb6.Location = New System.Drawing.Point(858, 3)
        Me.pb6.Name = "pb6"
        Me.pb6.Size = New System.Drawing.Size(165, 75)
        Me.pb6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb6.TabIndex = 47
        Me.pb6.TabStop = False
        '
        'pb5
        '
        Me.pb5.Location = New System.Drawing.Point(687, 3)
        Me.pb5.Name = "pb5"
        Me.pb5.Size = New System.Drawing.Size(165, 75)
        Me.pb5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb5.TabIndex = 46
        Me.pb5.TabStop = False
        '
        'pb4
        '
        Me.pb4.Location = New System.Drawing.Point(516, 3)
        Me.pb4.Name = "pb4"
        Me.pb4.Size = New System.Drawing.Size(165, 75)
        Me.pb4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb4.TabIndex = 45
        Me.pb4.TabStop = False
        '
        'pb3
        '
        Me.pb3.Location = New System.Drawing.Point(345, 3)
        Me.pb3.Name = "pb3"
        Me.pb3.Size = New System.Drawing.Size(165, 75)
        Me.pb3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb3.TabIndex = 44
        Me.pb3.TabStop = False
        '
        'pb2
        '
        Me.pb2.Location = New System.Drawing.Point(174, 3)
        Me.pb2.Name = "pb2"
        Me.pb2.Size = New System.Drawing.Size(165, 75)
        Me.pb2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb2.TabIndex = 43
        Me.pb2.TabStop = False
        '
        'pb1
        '
        Me.pb1.Location = New System.Drawing.Point(3, 3)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(165, 75)
        Me.pb1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb1.TabIndex = 42
        Me.pb1.TabStop = False
        '
        'lblDeeper
        '
        Me.lblDeeper.AutoSize = True
        Me.lblDeeper.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblDeeper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDeeper.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeeper.Location = New System.Drawing.Point(54, 493)
        Me.lblDeeper.Name = "lblDeeper"
        Me.lblDeeper.Size = New System.Drawing.Size(523, 27)
        Me.lblDeeper.TabIndex = 6
        Me.lblDeeper.Text = "Remember you can dig deeper in the same spot."
        Me.lblDeeper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDeeper.Visible = False
        '
        'lblSuccessfulHunt
        '
        Me.lblSuccessfulHunt.AutoSize = True
        Me.lblSuccessfulHunt.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblSuccessfulHunt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSuccessfulHunt.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuccessfulHunt.Location = New System.Drawing.Point(10, 493)
        Me.lblSuccessfulHunt.Name = "lblSuccessfulHunt"
        Me.lblSuccessfulHunt.Size = New System.Drawing.Size(38, 27)
        Me.lblSuccessfulHunt.TabIndex = 7
        Me.lblSuccessfulHunt.Text = "---"
        Me.lblSuccessfulHunt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSuccessfulHunt.Visible = False
        '
        'QUIT
        '
        Me.QUIT.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.QUIT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QUIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QUIT.Location = New System.Drawing.Point(995, 488)
        Me.QUIT.Name = "QUIT"
        Me.QUIT.Size = New System.Drawing.Size(71, 35)
        Me.QUIT.TabIndex = 9
        Me.QUIT.Text = "QUIT"
        Me.QUIT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QUIT.Visible = False
        '
        'lblSaveImage
        '
        Me.lblSaveImage.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lblSaveImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSaveImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveImage.Location = New System.Drawing.Point(852, 488)
        Me.lblSaveImage.Name = "lblSaveImage"
        Me.lblSaveImage.Size = New System.Drawing.Size(137, 35)
        Me.lblSaveImage.TabIndex = 10
        Me.lblSaveImage.Text = "Save Image"
        Me.lblSaveImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSaveImage.Visible = False
        '
        'btnPlayAgain
        '
        Me.btnPlayAgain.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnPlayAgain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayAgain.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlayAgain.Location = New System.Drawing.Point(583, 489)
        Me.btnPlayAgain.Name = "btnPlayAgain"
        Me.btnPlayAgain.Size = New System.Drawing.Size(263, 34)
        Me.btnPlayAgain.TabIndex = 11
        Me.btnPlayAgain.Text = "Play again - get richer!"
        Me.btnPlayAgain.UseVisualStyleBackColor = False
        Me.btnPlayAgain.Visible = False
        '
        'btnMute
        '
        Me.btnMute.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnMute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMute.Location = New System.Drawing.Point(994, 9)
        Me.btnMute.Name = "btnMute"
        Me.btnMute.Size = New System.Drawing.Size(72, 29)
        Me.btnMute.TabIndex = 42
        Me.btnMute.Text = "MUTE"
        Me.btnMute.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2200
        '
        'frmDeathValley
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Death_Valley_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1262, 691)
        Me.Controls.Add(Me.btnMute)
        Me.Controls.Add(Me.lblSuccessfulHunt)
        Me.Controls.Add(Me.lblYourClaim)
        Me.Controls.Add(Me.QUIT)
        Me.Controls.Add(Me.pnlPictures)
        Me.Controls.Add(Me.lblMoveable)
        Me.Controls.Add(Me.lblSaveImage)
        Me.Controls.Add(Me.pnlSummary)
        Me.Controls.Add(Me.btnPlayAgain)
        Me.Controls.Add(Me.lblClaimInfo)
        Me.Controls.Add(Me.lblFindingTreasure)
        Me.Controls.Add(Me.lblDeeper)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDeathValley"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FINDING TREASURE™ - Death Valley"
        Me.pnlSummary.ResumeLayout(False)
        Me.pnlSummary.PerformLayout()
        CType(Me.pbxTreasureFound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPictures.ResumeLayout(False)
        CType(Me.pb13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFindingTreasure As System.Windows.Forms.Label
    Friend WithEvents lblYourClaim As System.Windows.Forms.Label
    Friend WithEvents lblClaimInfo As System.Windows.Forms.Label
    Friend WithEvents lblMoveable As System.Windows.Forms.Label
    Friend WithEvents pnlSummary As System.Windows.Forms.Panel
    Friend WithEvents pnlPictures As System.Windows.Forms.Panel
    Friend WithEvents lblSummary As System.Windows.Forms.Label
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents lblitemFound As System.Windows.Forms.Label
    Friend WithEvents lblHuntOver As System.Windows.Forms.Label
    Friend WithEvents lblYOUfound As System.Windows.Forms.Label
    Friend WithEvents lblLocationsDugText As System.Windows.Forms.Label
    Friend WithEvents lblLocationsDug As System.Windows.Forms.Label
    Friend WithEvents lblTreasure1Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure1Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure1 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure2Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure2Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure2 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure3Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure3Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure3 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure5Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure5Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure5 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure4Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure4Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure4 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure10Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure10Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure10 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure9Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure9Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure9 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure8Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure8Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure8 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure7Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure7Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure7 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure6Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure6Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure6 As System.Windows.Forms.Label
    Friend WithEvents lblDollars As System.Windows.Forms.Label
    Friend WithEvents lblTotalTreasure As System.Windows.Forms.Label
    Friend WithEvents pbxTreasureFound As System.Windows.Forms.PictureBox
    Friend WithEvents pb10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDeeper As System.Windows.Forms.Label
    Friend WithEvents lblSuccessfulHunt As System.Windows.Forms.Label
    Friend WithEvents QUIT As System.Windows.Forms.Label
    Friend WithEvents lblSaveImage As System.Windows.Forms.Label
    Friend WithEvents btnPlayAgain As System.Windows.Forms.Button
    Friend WithEvents btnMute As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pb13 As System.Windows.Forms.PictureBox
    Friend WithEvents pb12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb11 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDigs As System.Windows.Forms.Label
    Friend WithEvents lblTreasure13Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure13Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure13 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure12Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure12Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure12 As System.Windows.Forms.Label
    Friend WithEvents lblTreasure11Value As System.Windows.Forms.Label
    Friend WithEvents lblTreasure11Size As System.Windows.Forms.Label
    Friend WithEvents lblTreasure11 As System.Windows.Forms.Label

End Class
