Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cboCars = New System.Windows.Forms.ComboBox()
        Me.cboTracks = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbSetups = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TYRES = New System.Windows.Forms.ComboBox()
        Me.WING_2 = New System.Windows.Forms.NumericUpDown()
        Me.WING_1 = New System.Windows.Forms.NumericUpDown()
        Me.TOE_OUT_RR = New System.Windows.Forms.NumericUpDown()
        Me.TOE_OUT_LR = New System.Windows.Forms.NumericUpDown()
        Me.TOE_OUT_RF = New System.Windows.Forms.NumericUpDown()
        Me.TOE_OUT_LF = New System.Windows.Forms.NumericUpDown()
        Me.SPRING_RATE_RR = New System.Windows.Forms.NumericUpDown()
        Me.SPRING_RATE_LR = New System.Windows.Forms.NumericUpDown()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.SPRING_RATE_RF = New System.Windows.Forms.NumericUpDown()
        Me.SPRING_RATE_LF = New System.Windows.Forms.NumericUpDown()
        Me.ROD_LENGTH_HF = New System.Windows.Forms.NumericUpDown()
        Me.ROD_LENGTH_RR = New System.Windows.Forms.NumericUpDown()
        Me.ROD_LENGTH_LR = New System.Windows.Forms.NumericUpDown()
        Me.ROD_LENGTH_RF = New System.Windows.Forms.NumericUpDown()
        Me.ROD_LENGTH_LF = New System.Windows.Forms.NumericUpDown()
        Me.PRESSURE_RR = New System.Windows.Forms.NumericUpDown()
        Me.PRESSURE_LR = New System.Windows.Forms.NumericUpDown()
        Me.PRESSURE_RF = New System.Windows.Forms.NumericUpDown()
        Me.PRESSURE_LF = New System.Windows.Forms.NumericUpDown()
        Me.PACKER_RANGE_RR = New System.Windows.Forms.NumericUpDown()
        Me.PACKER_RANGE_LR = New System.Windows.Forms.NumericUpDown()
        Me.PACKER_RANGE_RF = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PACKER_RANGE_LF = New System.Windows.Forms.NumericUpDown()
        Me.INTERNAL_GEAR_7 = New System.Windows.Forms.NumericUpDown()
        Me.INTERNAL_GEAR_6 = New System.Windows.Forms.NumericUpDown()
        Me.INTERNAL_GEAR_5 = New System.Windows.Forms.NumericUpDown()
        Me.INTERNAL_GEAR_4 = New System.Windows.Forms.NumericUpDown()
        Me.INTERNAL_GEAR_3 = New System.Windows.Forms.NumericUpDown()
        Me.INTERNAL_GEAR_2 = New System.Windows.Forms.NumericUpDown()
        Me.GEARSET = New System.Windows.Forms.NumericUpDown()
        Me.FUEL = New System.Windows.Forms.NumericUpDown()
        Me.FRONT_BIAS = New System.Windows.Forms.NumericUpDown()
        Me.FINAL_RATIO = New System.Windows.Forms.NumericUpDown()
        Me.FF_DAMPER = New System.Windows.Forms.NumericUpDown()
        Me.FF_FEEDBACK = New System.Windows.Forms.NumericUpDown()
        Me.ENGINE_LIMITER = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DIFF_COAST = New System.Windows.Forms.NumericUpDown()
        Me.DIFF_POWER = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_REBOUND_RR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_REBOUND_LR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_REBOUND_RF = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_REBOUND_LF = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_BUMP_RR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_BUMP_LR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_BUMP_RF = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_FAST_BUMP_LF = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_REBOUND_RR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_REBOUND_LR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_REBOUND_RF = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_REBOUND_LF = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_BUMP_RR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_BUMP_LR = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_BUMP_RF = New System.Windows.Forms.NumericUpDown()
        Me.DAMP_BUMP_LF = New System.Windows.Forms.NumericUpDown()
        Me.CAMBER_RR = New System.Windows.Forms.NumericUpDown()
        Me.CAMBER_LR = New System.Windows.Forms.NumericUpDown()
        Me.CAMBER_RF = New System.Windows.Forms.NumericUpDown()
        Me.CAMBER_LF = New System.Windows.Forms.NumericUpDown()
        Me.BUMP_STOP_RATE_RR = New System.Windows.Forms.NumericUpDown()
        Me.BUMP_STOP_RATE_LR = New System.Windows.Forms.NumericUpDown()
        Me.BUMP_STOP_RATE_RF = New System.Windows.Forms.NumericUpDown()
        Me.BUMP_STOP_RATE_LF = New System.Windows.Forms.NumericUpDown()
        Me.ARB_REAR = New System.Windows.Forms.NumericUpDown()
        Me.ARB_FRONT = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiRenommer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnEnregistrerSous = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.WING_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WING_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOE_OUT_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOE_OUT_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOE_OUT_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOE_OUT_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPRING_RATE_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPRING_RATE_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPRING_RATE_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPRING_RATE_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROD_LENGTH_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROD_LENGTH_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROD_LENGTH_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROD_LENGTH_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROD_LENGTH_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRESSURE_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRESSURE_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRESSURE_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRESSURE_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PACKER_RANGE_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PACKER_RANGE_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PACKER_RANGE_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PACKER_RANGE_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INTERNAL_GEAR_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INTERNAL_GEAR_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INTERNAL_GEAR_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INTERNAL_GEAR_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INTERNAL_GEAR_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INTERNAL_GEAR_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GEARSET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FUEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FRONT_BIAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FINAL_RATIO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FF_DAMPER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FF_FEEDBACK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENGINE_LIMITER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIFF_COAST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIFF_POWER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_REBOUND_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_REBOUND_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_REBOUND_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_REBOUND_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_BUMP_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_BUMP_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_BUMP_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_FAST_BUMP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_REBOUND_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_REBOUND_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_REBOUND_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_REBOUND_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_BUMP_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_BUMP_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_BUMP_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAMP_BUMP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAMBER_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAMBER_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAMBER_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAMBER_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUMP_STOP_RATE_RR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUMP_STOP_RATE_LR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUMP_STOP_RATE_RF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUMP_STOP_RATE_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARB_REAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARB_FRONT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboCars
        '
        Me.cboCars.FormattingEnabled = True
        Me.cboCars.Location = New System.Drawing.Point(12, 25)
        Me.cboCars.Name = "cboCars"
        Me.cboCars.Size = New System.Drawing.Size(180, 21)
        Me.cboCars.TabIndex = 0
        '
        'cboTracks
        '
        Me.cboTracks.FormattingEnabled = True
        Me.cboTracks.Location = New System.Drawing.Point(198, 25)
        Me.cboTracks.Name = "cboTracks"
        Me.cboTracks.Size = New System.Drawing.Size(180, 21)
        Me.cboTracks.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Voitures :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(195, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Circuits :"
        '
        'lbSetups
        '
        Me.lbSetups.FormattingEnabled = True
        Me.lbSetups.Location = New System.Drawing.Point(12, 52)
        Me.lbSetups.Name = "lbSetups"
        Me.lbSetups.Size = New System.Drawing.Size(939, 108)
        Me.lbSetups.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Carrossage AvG"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TYRES)
        Me.GroupBox1.Controls.Add(Me.WING_2)
        Me.GroupBox1.Controls.Add(Me.WING_1)
        Me.GroupBox1.Controls.Add(Me.TOE_OUT_RR)
        Me.GroupBox1.Controls.Add(Me.TOE_OUT_LR)
        Me.GroupBox1.Controls.Add(Me.TOE_OUT_RF)
        Me.GroupBox1.Controls.Add(Me.TOE_OUT_LF)
        Me.GroupBox1.Controls.Add(Me.SPRING_RATE_RR)
        Me.GroupBox1.Controls.Add(Me.SPRING_RATE_LR)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.SPRING_RATE_RF)
        Me.GroupBox1.Controls.Add(Me.SPRING_RATE_LF)
        Me.GroupBox1.Controls.Add(Me.ROD_LENGTH_HF)
        Me.GroupBox1.Controls.Add(Me.ROD_LENGTH_RR)
        Me.GroupBox1.Controls.Add(Me.ROD_LENGTH_LR)
        Me.GroupBox1.Controls.Add(Me.ROD_LENGTH_RF)
        Me.GroupBox1.Controls.Add(Me.ROD_LENGTH_LF)
        Me.GroupBox1.Controls.Add(Me.PRESSURE_RR)
        Me.GroupBox1.Controls.Add(Me.PRESSURE_LR)
        Me.GroupBox1.Controls.Add(Me.PRESSURE_RF)
        Me.GroupBox1.Controls.Add(Me.PRESSURE_LF)
        Me.GroupBox1.Controls.Add(Me.PACKER_RANGE_RR)
        Me.GroupBox1.Controls.Add(Me.PACKER_RANGE_LR)
        Me.GroupBox1.Controls.Add(Me.PACKER_RANGE_RF)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.PACKER_RANGE_LF)
        Me.GroupBox1.Controls.Add(Me.INTERNAL_GEAR_7)
        Me.GroupBox1.Controls.Add(Me.INTERNAL_GEAR_6)
        Me.GroupBox1.Controls.Add(Me.INTERNAL_GEAR_5)
        Me.GroupBox1.Controls.Add(Me.INTERNAL_GEAR_4)
        Me.GroupBox1.Controls.Add(Me.INTERNAL_GEAR_3)
        Me.GroupBox1.Controls.Add(Me.INTERNAL_GEAR_2)
        Me.GroupBox1.Controls.Add(Me.GEARSET)
        Me.GroupBox1.Controls.Add(Me.FUEL)
        Me.GroupBox1.Controls.Add(Me.FRONT_BIAS)
        Me.GroupBox1.Controls.Add(Me.FINAL_RATIO)
        Me.GroupBox1.Controls.Add(Me.FF_DAMPER)
        Me.GroupBox1.Controls.Add(Me.FF_FEEDBACK)
        Me.GroupBox1.Controls.Add(Me.ENGINE_LIMITER)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.DIFF_COAST)
        Me.GroupBox1.Controls.Add(Me.DIFF_POWER)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_REBOUND_RR)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_REBOUND_LR)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_REBOUND_RF)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_REBOUND_LF)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_BUMP_RR)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_BUMP_LR)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_BUMP_RF)
        Me.GroupBox1.Controls.Add(Me.DAMP_FAST_BUMP_LF)
        Me.GroupBox1.Controls.Add(Me.DAMP_REBOUND_RR)
        Me.GroupBox1.Controls.Add(Me.DAMP_REBOUND_LR)
        Me.GroupBox1.Controls.Add(Me.DAMP_REBOUND_RF)
        Me.GroupBox1.Controls.Add(Me.DAMP_REBOUND_LF)
        Me.GroupBox1.Controls.Add(Me.DAMP_BUMP_RR)
        Me.GroupBox1.Controls.Add(Me.DAMP_BUMP_LR)
        Me.GroupBox1.Controls.Add(Me.DAMP_BUMP_RF)
        Me.GroupBox1.Controls.Add(Me.DAMP_BUMP_LF)
        Me.GroupBox1.Controls.Add(Me.CAMBER_RR)
        Me.GroupBox1.Controls.Add(Me.CAMBER_LR)
        Me.GroupBox1.Controls.Add(Me.CAMBER_RF)
        Me.GroupBox1.Controls.Add(Me.CAMBER_LF)
        Me.GroupBox1.Controls.Add(Me.BUMP_STOP_RATE_RR)
        Me.GroupBox1.Controls.Add(Me.BUMP_STOP_RATE_LR)
        Me.GroupBox1.Controls.Add(Me.BUMP_STOP_RATE_RF)
        Me.GroupBox1.Controls.Add(Me.BUMP_STOP_RATE_LF)
        Me.GroupBox1.Controls.Add(Me.ARB_REAR)
        Me.GroupBox1.Controls.Add(Me.ARB_FRONT)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 166)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(800, 405)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Setup Courant"
        '
        'TYRES
        '
        Me.TYRES.FormattingEnabled = True
        Me.TYRES.Location = New System.Drawing.Point(666, 169)
        Me.TYRES.Name = "TYRES"
        Me.TYRES.Size = New System.Drawing.Size(97, 21)
        Me.TYRES.TabIndex = 165
        '
        'WING_2
        '
        Me.WING_2.Location = New System.Drawing.Point(721, 222)
        Me.WING_2.Name = "WING_2"
        Me.WING_2.Size = New System.Drawing.Size(42, 20)
        Me.WING_2.TabIndex = 164
        '
        'WING_1
        '
        Me.WING_1.Location = New System.Drawing.Point(721, 196)
        Me.WING_1.Name = "WING_1"
        Me.WING_1.Size = New System.Drawing.Size(42, 20)
        Me.WING_1.TabIndex = 163
        '
        'TOE_OUT_RR
        '
        Me.TOE_OUT_RR.Location = New System.Drawing.Point(721, 144)
        Me.TOE_OUT_RR.Name = "TOE_OUT_RR"
        Me.TOE_OUT_RR.Size = New System.Drawing.Size(42, 20)
        Me.TOE_OUT_RR.TabIndex = 161
        '
        'TOE_OUT_LR
        '
        Me.TOE_OUT_LR.Location = New System.Drawing.Point(721, 118)
        Me.TOE_OUT_LR.Name = "TOE_OUT_LR"
        Me.TOE_OUT_LR.Size = New System.Drawing.Size(42, 20)
        Me.TOE_OUT_LR.TabIndex = 160
        '
        'TOE_OUT_RF
        '
        Me.TOE_OUT_RF.Location = New System.Drawing.Point(721, 92)
        Me.TOE_OUT_RF.Name = "TOE_OUT_RF"
        Me.TOE_OUT_RF.Size = New System.Drawing.Size(42, 20)
        Me.TOE_OUT_RF.TabIndex = 159
        '
        'TOE_OUT_LF
        '
        Me.TOE_OUT_LF.Location = New System.Drawing.Point(721, 66)
        Me.TOE_OUT_LF.Name = "TOE_OUT_LF"
        Me.TOE_OUT_LF.Size = New System.Drawing.Size(42, 20)
        Me.TOE_OUT_LF.TabIndex = 158
        '
        'SPRING_RATE_RR
        '
        Me.SPRING_RATE_RR.Location = New System.Drawing.Point(721, 40)
        Me.SPRING_RATE_RR.Name = "SPRING_RATE_RR"
        Me.SPRING_RATE_RR.Size = New System.Drawing.Size(42, 20)
        Me.SPRING_RATE_RR.TabIndex = 156
        '
        'SPRING_RATE_LR
        '
        Me.SPRING_RATE_LR.Location = New System.Drawing.Point(721, 14)
        Me.SPRING_RATE_LR.Name = "SPRING_RATE_LR"
        Me.SPRING_RATE_LR.Size = New System.Drawing.Size(42, 20)
        Me.SPRING_RATE_LR.TabIndex = 155
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(623, 224)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(48, 13)
        Me.Label63.TabIndex = 152
        Me.Label63.Text = "Aileron 2"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(623, 198)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(48, 13)
        Me.Label64.TabIndex = 151
        Me.Label64.Text = "Aileron 1"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(623, 172)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(37, 13)
        Me.Label65.TabIndex = 150
        Me.Label65.Text = "Pneus"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(623, 146)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(78, 13)
        Me.Label66.TabIndex = 149
        Me.Label66.Text = "Pincement ArD"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(623, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(78, 13)
        Me.Label67.TabIndex = 148
        Me.Label67.Text = "Pincement ArG"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(623, 68)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(81, 13)
        Me.Label68.TabIndex = 147
        Me.Label68.Text = "Pincement AvG"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(623, 42)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(64, 13)
        Me.Label70.TabIndex = 145
        Me.Label70.Text = "Ressort ArD"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(623, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(64, 13)
        Me.Label71.TabIndex = 144
        Me.Label71.Text = "Ressort ArG"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(623, 94)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(81, 13)
        Me.Label72.TabIndex = 143
        Me.Label72.Text = "Pincement AvD"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(460, 354)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 13)
        Me.Label45.TabIndex = 142
        Me.Label45.Text = "Ressort AvD"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(460, 328)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(67, 13)
        Me.Label46.TabIndex = 141
        Me.Label46.Text = "Ressort AvG"
        '
        'SPRING_RATE_RF
        '
        Me.SPRING_RATE_RF.Location = New System.Drawing.Point(558, 352)
        Me.SPRING_RATE_RF.Name = "SPRING_RATE_RF"
        Me.SPRING_RATE_RF.Size = New System.Drawing.Size(42, 20)
        Me.SPRING_RATE_RF.TabIndex = 140
        '
        'SPRING_RATE_LF
        '
        Me.SPRING_RATE_LF.Location = New System.Drawing.Point(558, 326)
        Me.SPRING_RATE_LF.Name = "SPRING_RATE_LF"
        Me.SPRING_RATE_LF.Size = New System.Drawing.Size(42, 20)
        Me.SPRING_RATE_LF.TabIndex = 139
        '
        'ROD_LENGTH_HF
        '
        Me.ROD_LENGTH_HF.Location = New System.Drawing.Point(558, 300)
        Me.ROD_LENGTH_HF.Name = "ROD_LENGTH_HF"
        Me.ROD_LENGTH_HF.Size = New System.Drawing.Size(42, 20)
        Me.ROD_LENGTH_HF.TabIndex = 138
        '
        'ROD_LENGTH_RR
        '
        Me.ROD_LENGTH_RR.Location = New System.Drawing.Point(558, 274)
        Me.ROD_LENGTH_RR.Name = "ROD_LENGTH_RR"
        Me.ROD_LENGTH_RR.Size = New System.Drawing.Size(42, 20)
        Me.ROD_LENGTH_RR.TabIndex = 137
        '
        'ROD_LENGTH_LR
        '
        Me.ROD_LENGTH_LR.Location = New System.Drawing.Point(558, 248)
        Me.ROD_LENGTH_LR.Name = "ROD_LENGTH_LR"
        Me.ROD_LENGTH_LR.Size = New System.Drawing.Size(42, 20)
        Me.ROD_LENGTH_LR.TabIndex = 136
        '
        'ROD_LENGTH_RF
        '
        Me.ROD_LENGTH_RF.Location = New System.Drawing.Point(558, 222)
        Me.ROD_LENGTH_RF.Name = "ROD_LENGTH_RF"
        Me.ROD_LENGTH_RF.Size = New System.Drawing.Size(42, 20)
        Me.ROD_LENGTH_RF.TabIndex = 135
        '
        'ROD_LENGTH_LF
        '
        Me.ROD_LENGTH_LF.Location = New System.Drawing.Point(558, 196)
        Me.ROD_LENGTH_LF.Name = "ROD_LENGTH_LF"
        Me.ROD_LENGTH_LF.Size = New System.Drawing.Size(42, 20)
        Me.ROD_LENGTH_LF.TabIndex = 134
        '
        'PRESSURE_RR
        '
        Me.PRESSURE_RR.Location = New System.Drawing.Point(558, 170)
        Me.PRESSURE_RR.Name = "PRESSURE_RR"
        Me.PRESSURE_RR.Size = New System.Drawing.Size(42, 20)
        Me.PRESSURE_RR.TabIndex = 133
        '
        'PRESSURE_LR
        '
        Me.PRESSURE_LR.Location = New System.Drawing.Point(558, 144)
        Me.PRESSURE_LR.Name = "PRESSURE_LR"
        Me.PRESSURE_LR.Size = New System.Drawing.Size(42, 20)
        Me.PRESSURE_LR.TabIndex = 132
        '
        'PRESSURE_RF
        '
        Me.PRESSURE_RF.Location = New System.Drawing.Point(558, 118)
        Me.PRESSURE_RF.Name = "PRESSURE_RF"
        Me.PRESSURE_RF.Size = New System.Drawing.Size(42, 20)
        Me.PRESSURE_RF.TabIndex = 131
        '
        'PRESSURE_LF
        '
        Me.PRESSURE_LF.Location = New System.Drawing.Point(558, 92)
        Me.PRESSURE_LF.Name = "PRESSURE_LF"
        Me.PRESSURE_LF.Size = New System.Drawing.Size(42, 20)
        Me.PRESSURE_LF.TabIndex = 130
        '
        'PACKER_RANGE_RR
        '
        Me.PACKER_RANGE_RR.Location = New System.Drawing.Point(558, 66)
        Me.PACKER_RANGE_RR.Name = "PACKER_RANGE_RR"
        Me.PACKER_RANGE_RR.Size = New System.Drawing.Size(42, 20)
        Me.PACKER_RANGE_RR.TabIndex = 129
        '
        'PACKER_RANGE_LR
        '
        Me.PACKER_RANGE_LR.Location = New System.Drawing.Point(558, 40)
        Me.PACKER_RANGE_LR.Name = "PACKER_RANGE_LR"
        Me.PACKER_RANGE_LR.Size = New System.Drawing.Size(42, 20)
        Me.PACKER_RANGE_LR.TabIndex = 128
        '
        'PACKER_RANGE_RF
        '
        Me.PACKER_RANGE_RF.Location = New System.Drawing.Point(558, 14)
        Me.PACKER_RANGE_RF.Name = "PACKER_RANGE_RF"
        Me.PACKER_RANGE_RF.Size = New System.Drawing.Size(42, 20)
        Me.PACKER_RANGE_RF.TabIndex = 127
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(460, 302)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 13)
        Me.Label47.TabIndex = 126
        Me.Label47.Text = "Rod Lenght HF"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(460, 276)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(84, 13)
        Me.Label48.TabIndex = 125
        Me.Label48.Text = "Rod Lenght ArD"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(460, 250)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(84, 13)
        Me.Label49.TabIndex = 124
        Me.Label49.Text = "Rod Lenght ArG"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(460, 224)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(87, 13)
        Me.Label50.TabIndex = 123
        Me.Label50.Text = "Rod Lenght AvD"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(460, 198)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(87, 13)
        Me.Label51.TabIndex = 122
        Me.Label51.Text = "Rod Lenght AvG"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(460, 172)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 13)
        Me.Label52.TabIndex = 121
        Me.Label52.Text = "Pression ArD"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(460, 146)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 13)
        Me.Label53.TabIndex = 120
        Me.Label53.Text = "Pression ArG"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(460, 94)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(71, 13)
        Me.Label54.TabIndex = 119
        Me.Label54.Text = "Pression AvG"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(460, 68)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(97, 13)
        Me.Label55.TabIndex = 118
        Me.Label55.Text = "Packer Range ArD"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(460, 42)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(97, 13)
        Me.Label56.TabIndex = 117
        Me.Label56.Text = "Packer Range ArG"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(460, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(100, 13)
        Me.Label57.TabIndex = 116
        Me.Label57.Text = "Packer Range AvD"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(460, 120)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(71, 13)
        Me.Label58.TabIndex = 115
        Me.Label58.Text = "Pression AvD"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(301, 354)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 13)
        Me.Label31.TabIndex = 114
        Me.Label31.Text = "Packer Range AvG"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(301, 328)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 13)
        Me.Label32.TabIndex = 113
        Me.Label32.Text = "Vitesse 7"
        '
        'PACKER_RANGE_LF
        '
        Me.PACKER_RANGE_LF.Location = New System.Drawing.Point(399, 352)
        Me.PACKER_RANGE_LF.Name = "PACKER_RANGE_LF"
        Me.PACKER_RANGE_LF.Size = New System.Drawing.Size(42, 20)
        Me.PACKER_RANGE_LF.TabIndex = 112
        '
        'INTERNAL_GEAR_7
        '
        Me.INTERNAL_GEAR_7.Location = New System.Drawing.Point(399, 326)
        Me.INTERNAL_GEAR_7.Name = "INTERNAL_GEAR_7"
        Me.INTERNAL_GEAR_7.Size = New System.Drawing.Size(42, 20)
        Me.INTERNAL_GEAR_7.TabIndex = 111
        '
        'INTERNAL_GEAR_6
        '
        Me.INTERNAL_GEAR_6.Location = New System.Drawing.Point(399, 300)
        Me.INTERNAL_GEAR_6.Name = "INTERNAL_GEAR_6"
        Me.INTERNAL_GEAR_6.Size = New System.Drawing.Size(42, 20)
        Me.INTERNAL_GEAR_6.TabIndex = 110
        '
        'INTERNAL_GEAR_5
        '
        Me.INTERNAL_GEAR_5.Location = New System.Drawing.Point(399, 274)
        Me.INTERNAL_GEAR_5.Name = "INTERNAL_GEAR_5"
        Me.INTERNAL_GEAR_5.Size = New System.Drawing.Size(42, 20)
        Me.INTERNAL_GEAR_5.TabIndex = 109
        '
        'INTERNAL_GEAR_4
        '
        Me.INTERNAL_GEAR_4.Location = New System.Drawing.Point(399, 248)
        Me.INTERNAL_GEAR_4.Name = "INTERNAL_GEAR_4"
        Me.INTERNAL_GEAR_4.Size = New System.Drawing.Size(42, 20)
        Me.INTERNAL_GEAR_4.TabIndex = 108
        '
        'INTERNAL_GEAR_3
        '
        Me.INTERNAL_GEAR_3.Location = New System.Drawing.Point(399, 222)
        Me.INTERNAL_GEAR_3.Name = "INTERNAL_GEAR_3"
        Me.INTERNAL_GEAR_3.Size = New System.Drawing.Size(42, 20)
        Me.INTERNAL_GEAR_3.TabIndex = 107
        '
        'INTERNAL_GEAR_2
        '
        Me.INTERNAL_GEAR_2.Location = New System.Drawing.Point(399, 196)
        Me.INTERNAL_GEAR_2.Name = "INTERNAL_GEAR_2"
        Me.INTERNAL_GEAR_2.Size = New System.Drawing.Size(42, 20)
        Me.INTERNAL_GEAR_2.TabIndex = 106
        '
        'GEARSET
        '
        Me.GEARSET.Location = New System.Drawing.Point(399, 170)
        Me.GEARSET.Name = "GEARSET"
        Me.GEARSET.Size = New System.Drawing.Size(42, 20)
        Me.GEARSET.TabIndex = 105
        '
        'FUEL
        '
        Me.FUEL.Location = New System.Drawing.Point(399, 144)
        Me.FUEL.Name = "FUEL"
        Me.FUEL.Size = New System.Drawing.Size(42, 20)
        Me.FUEL.TabIndex = 104
        '
        'FRONT_BIAS
        '
        Me.FRONT_BIAS.Location = New System.Drawing.Point(399, 118)
        Me.FRONT_BIAS.Name = "FRONT_BIAS"
        Me.FRONT_BIAS.Size = New System.Drawing.Size(42, 20)
        Me.FRONT_BIAS.TabIndex = 103
        '
        'FINAL_RATIO
        '
        Me.FINAL_RATIO.Location = New System.Drawing.Point(399, 92)
        Me.FINAL_RATIO.Name = "FINAL_RATIO"
        Me.FINAL_RATIO.Size = New System.Drawing.Size(42, 20)
        Me.FINAL_RATIO.TabIndex = 102
        '
        'FF_DAMPER
        '
        Me.FF_DAMPER.Location = New System.Drawing.Point(399, 66)
        Me.FF_DAMPER.Name = "FF_DAMPER"
        Me.FF_DAMPER.Size = New System.Drawing.Size(42, 20)
        Me.FF_DAMPER.TabIndex = 101
        '
        'FF_FEEDBACK
        '
        Me.FF_FEEDBACK.Location = New System.Drawing.Point(399, 40)
        Me.FF_FEEDBACK.Name = "FF_FEEDBACK"
        Me.FF_FEEDBACK.Size = New System.Drawing.Size(42, 20)
        Me.FF_FEEDBACK.TabIndex = 100
        '
        'ENGINE_LIMITER
        '
        Me.ENGINE_LIMITER.Location = New System.Drawing.Point(399, 14)
        Me.ENGINE_LIMITER.Name = "ENGINE_LIMITER"
        Me.ENGINE_LIMITER.Size = New System.Drawing.Size(42, 20)
        Me.ENGINE_LIMITER.TabIndex = 99
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(301, 302)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 13)
        Me.Label33.TabIndex = 98
        Me.Label33.Text = "Vitesse 6"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(301, 276)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 13)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "Vitesse 5"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(301, 250)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 96
        Me.Label35.Text = "Vitesse 4"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(301, 224)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 13)
        Me.Label36.TabIndex = 95
        Me.Label36.Text = "Vitesse 3"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(301, 198)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 13)
        Me.Label37.TabIndex = 94
        Me.Label37.Text = "Vitesse 2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(301, 172)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 13)
        Me.Label38.TabIndex = 93
        Me.Label38.Text = "GearSet"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(301, 146)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 13)
        Me.Label39.TabIndex = 92
        Me.Label39.Text = "Fuel"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(301, 94)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(57, 13)
        Me.Label40.TabIndex = 91
        Me.Label40.Text = "Final Ratio"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(301, 68)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(59, 13)
        Me.Label41.TabIndex = 90
        Me.Label41.Text = "FF Damper"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(301, 42)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 13)
        Me.Label42.TabIndex = 89
        Me.Label42.Text = "FF Feedback"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(301, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(79, 13)
        Me.Label43.TabIndex = 88
        Me.Label43.Text = "Limiteur Moteur"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(301, 120)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 13)
        Me.Label44.TabIndex = 87
        Me.Label44.Text = "Front Bias"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(144, 354)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(81, 13)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "Diff. Roue Libre"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(144, 328)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 13)
        Me.Label30.TabIndex = 85
        Me.Label30.Text = "Diff. Puissance"
        '
        'DIFF_COAST
        '
        Me.DIFF_COAST.Location = New System.Drawing.Point(242, 352)
        Me.DIFF_COAST.Name = "DIFF_COAST"
        Me.DIFF_COAST.Size = New System.Drawing.Size(42, 20)
        Me.DIFF_COAST.TabIndex = 84
        '
        'DIFF_POWER
        '
        Me.DIFF_POWER.Location = New System.Drawing.Point(242, 326)
        Me.DIFF_POWER.Name = "DIFF_POWER"
        Me.DIFF_POWER.Size = New System.Drawing.Size(42, 20)
        Me.DIFF_POWER.TabIndex = 83
        '
        'DAMP_FAST_REBOUND_RR
        '
        Me.DAMP_FAST_REBOUND_RR.Location = New System.Drawing.Point(242, 300)
        Me.DAMP_FAST_REBOUND_RR.Name = "DAMP_FAST_REBOUND_RR"
        Me.DAMP_FAST_REBOUND_RR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_REBOUND_RR.TabIndex = 82
        '
        'DAMP_FAST_REBOUND_LR
        '
        Me.DAMP_FAST_REBOUND_LR.Location = New System.Drawing.Point(242, 274)
        Me.DAMP_FAST_REBOUND_LR.Name = "DAMP_FAST_REBOUND_LR"
        Me.DAMP_FAST_REBOUND_LR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_REBOUND_LR.TabIndex = 81
        '
        'DAMP_FAST_REBOUND_RF
        '
        Me.DAMP_FAST_REBOUND_RF.Location = New System.Drawing.Point(242, 248)
        Me.DAMP_FAST_REBOUND_RF.Name = "DAMP_FAST_REBOUND_RF"
        Me.DAMP_FAST_REBOUND_RF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_REBOUND_RF.TabIndex = 80
        '
        'DAMP_FAST_REBOUND_LF
        '
        Me.DAMP_FAST_REBOUND_LF.Location = New System.Drawing.Point(242, 222)
        Me.DAMP_FAST_REBOUND_LF.Name = "DAMP_FAST_REBOUND_LF"
        Me.DAMP_FAST_REBOUND_LF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_REBOUND_LF.TabIndex = 79
        '
        'DAMP_FAST_BUMP_RR
        '
        Me.DAMP_FAST_BUMP_RR.Location = New System.Drawing.Point(242, 196)
        Me.DAMP_FAST_BUMP_RR.Name = "DAMP_FAST_BUMP_RR"
        Me.DAMP_FAST_BUMP_RR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_BUMP_RR.TabIndex = 78
        '
        'DAMP_FAST_BUMP_LR
        '
        Me.DAMP_FAST_BUMP_LR.Location = New System.Drawing.Point(242, 170)
        Me.DAMP_FAST_BUMP_LR.Name = "DAMP_FAST_BUMP_LR"
        Me.DAMP_FAST_BUMP_LR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_BUMP_LR.TabIndex = 77
        '
        'DAMP_FAST_BUMP_RF
        '
        Me.DAMP_FAST_BUMP_RF.Location = New System.Drawing.Point(242, 144)
        Me.DAMP_FAST_BUMP_RF.Name = "DAMP_FAST_BUMP_RF"
        Me.DAMP_FAST_BUMP_RF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_BUMP_RF.TabIndex = 76
        '
        'DAMP_FAST_BUMP_LF
        '
        Me.DAMP_FAST_BUMP_LF.Location = New System.Drawing.Point(242, 118)
        Me.DAMP_FAST_BUMP_LF.Name = "DAMP_FAST_BUMP_LF"
        Me.DAMP_FAST_BUMP_LF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_FAST_BUMP_LF.TabIndex = 75
        '
        'DAMP_REBOUND_RR
        '
        Me.DAMP_REBOUND_RR.Location = New System.Drawing.Point(242, 92)
        Me.DAMP_REBOUND_RR.Name = "DAMP_REBOUND_RR"
        Me.DAMP_REBOUND_RR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_REBOUND_RR.TabIndex = 74
        '
        'DAMP_REBOUND_LR
        '
        Me.DAMP_REBOUND_LR.Location = New System.Drawing.Point(242, 66)
        Me.DAMP_REBOUND_LR.Name = "DAMP_REBOUND_LR"
        Me.DAMP_REBOUND_LR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_REBOUND_LR.TabIndex = 73
        '
        'DAMP_REBOUND_RF
        '
        Me.DAMP_REBOUND_RF.Location = New System.Drawing.Point(242, 40)
        Me.DAMP_REBOUND_RF.Name = "DAMP_REBOUND_RF"
        Me.DAMP_REBOUND_RF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_REBOUND_RF.TabIndex = 72
        '
        'DAMP_REBOUND_LF
        '
        Me.DAMP_REBOUND_LF.Location = New System.Drawing.Point(242, 14)
        Me.DAMP_REBOUND_LF.Name = "DAMP_REBOUND_LF"
        Me.DAMP_REBOUND_LF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_REBOUND_LF.TabIndex = 71
        '
        'DAMP_BUMP_RR
        '
        Me.DAMP_BUMP_RR.Location = New System.Drawing.Point(96, 352)
        Me.DAMP_BUMP_RR.Name = "DAMP_BUMP_RR"
        Me.DAMP_BUMP_RR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_BUMP_RR.TabIndex = 70
        '
        'DAMP_BUMP_LR
        '
        Me.DAMP_BUMP_LR.Location = New System.Drawing.Point(96, 326)
        Me.DAMP_BUMP_LR.Name = "DAMP_BUMP_LR"
        Me.DAMP_BUMP_LR.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_BUMP_LR.TabIndex = 69
        '
        'DAMP_BUMP_RF
        '
        Me.DAMP_BUMP_RF.Location = New System.Drawing.Point(96, 300)
        Me.DAMP_BUMP_RF.Name = "DAMP_BUMP_RF"
        Me.DAMP_BUMP_RF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_BUMP_RF.TabIndex = 68
        '
        'DAMP_BUMP_LF
        '
        Me.DAMP_BUMP_LF.Location = New System.Drawing.Point(96, 274)
        Me.DAMP_BUMP_LF.Name = "DAMP_BUMP_LF"
        Me.DAMP_BUMP_LF.Size = New System.Drawing.Size(42, 20)
        Me.DAMP_BUMP_LF.TabIndex = 67
        '
        'CAMBER_RR
        '
        Me.CAMBER_RR.Location = New System.Drawing.Point(96, 248)
        Me.CAMBER_RR.Name = "CAMBER_RR"
        Me.CAMBER_RR.Size = New System.Drawing.Size(42, 20)
        Me.CAMBER_RR.TabIndex = 66
        '
        'CAMBER_LR
        '
        Me.CAMBER_LR.Location = New System.Drawing.Point(96, 222)
        Me.CAMBER_LR.Name = "CAMBER_LR"
        Me.CAMBER_LR.Size = New System.Drawing.Size(42, 20)
        Me.CAMBER_LR.TabIndex = 65
        '
        'CAMBER_RF
        '
        Me.CAMBER_RF.Location = New System.Drawing.Point(96, 196)
        Me.CAMBER_RF.Name = "CAMBER_RF"
        Me.CAMBER_RF.Size = New System.Drawing.Size(42, 20)
        Me.CAMBER_RF.TabIndex = 64
        '
        'CAMBER_LF
        '
        Me.CAMBER_LF.Location = New System.Drawing.Point(96, 170)
        Me.CAMBER_LF.Name = "CAMBER_LF"
        Me.CAMBER_LF.Size = New System.Drawing.Size(42, 20)
        Me.CAMBER_LF.TabIndex = 63
        '
        'BUMP_STOP_RATE_RR
        '
        Me.BUMP_STOP_RATE_RR.Location = New System.Drawing.Point(96, 144)
        Me.BUMP_STOP_RATE_RR.Name = "BUMP_STOP_RATE_RR"
        Me.BUMP_STOP_RATE_RR.Size = New System.Drawing.Size(42, 20)
        Me.BUMP_STOP_RATE_RR.TabIndex = 62
        '
        'BUMP_STOP_RATE_LR
        '
        Me.BUMP_STOP_RATE_LR.Location = New System.Drawing.Point(96, 118)
        Me.BUMP_STOP_RATE_LR.Name = "BUMP_STOP_RATE_LR"
        Me.BUMP_STOP_RATE_LR.Size = New System.Drawing.Size(42, 20)
        Me.BUMP_STOP_RATE_LR.TabIndex = 61
        '
        'BUMP_STOP_RATE_RF
        '
        Me.BUMP_STOP_RATE_RF.Location = New System.Drawing.Point(96, 92)
        Me.BUMP_STOP_RATE_RF.Name = "BUMP_STOP_RATE_RF"
        Me.BUMP_STOP_RATE_RF.Size = New System.Drawing.Size(42, 20)
        Me.BUMP_STOP_RATE_RF.TabIndex = 60
        '
        'BUMP_STOP_RATE_LF
        '
        Me.BUMP_STOP_RATE_LF.Location = New System.Drawing.Point(96, 66)
        Me.BUMP_STOP_RATE_LF.Name = "BUMP_STOP_RATE_LF"
        Me.BUMP_STOP_RATE_LF.Size = New System.Drawing.Size(42, 20)
        Me.BUMP_STOP_RATE_LF.TabIndex = 59
        '
        'ARB_REAR
        '
        Me.ARB_REAR.Location = New System.Drawing.Point(96, 40)
        Me.ARB_REAR.Name = "ARB_REAR"
        Me.ARB_REAR.Size = New System.Drawing.Size(42, 20)
        Me.ARB_REAR.TabIndex = 58
        '
        'ARB_FRONT
        '
        Me.ARB_FRONT.Location = New System.Drawing.Point(96, 14)
        Me.ARB_FRONT.Name = "ARB_FRONT"
        Me.ARB_FRONT.Size = New System.Drawing.Size(42, 20)
        Me.ARB_FRONT.TabIndex = 57
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(144, 302)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 13)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "Rebond Rap. ArD"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(144, 276)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 13)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "Rebond Rap. ArG"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(144, 250)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 13)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "Rebond Rap. AvD"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(144, 224)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "Rebond Rap. AvG"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(144, 198)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 13)
        Me.Label21.TabIndex = 48
        Me.Label21.Text = "Amort. Rap. ArD"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(144, 172)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 13)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "Amort. Rap. ArG"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(144, 146)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 13)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Amort. Rap. AvD"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(144, 94)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "Rebond ArD"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(144, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 13)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Rebond ArG"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(144, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(69, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Rebond AvD"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(144, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(69, 13)
        Me.Label27.TabIndex = 36
        Me.Label27.Text = "Rebond AvG"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(144, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "Amort. Rap. AvG"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 354)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Amort. ArD"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 328)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Amort. ArG"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 302)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Amort. AvD"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 276)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Amort. AvG"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 250)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Carrossage ArD"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Carrossage ArG"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 198)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Carrossage AvD"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Butée ArD"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Butée ArG"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Butée AvD"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Butée AvG"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Barre AR Ar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Barre AR Av"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiRenommer, Me.tsmiSupprimer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(134, 48)
        '
        'tsmiRenommer
        '
        Me.tsmiRenommer.Name = "tsmiRenommer"
        Me.tsmiRenommer.Size = New System.Drawing.Size(133, 22)
        Me.tsmiRenommer.Text = "Renommer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Enabled = False
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(133, 22)
        Me.tsmiSupprimer.Text = "Supprimer"
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Location = New System.Drawing.Point(832, 180)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(119, 23)
        Me.btnEnregistrer.TabIndex = 8
        Me.btnEnregistrer.Text = "Enregister"
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnEnregistrerSous
        '
        Me.btnEnregistrerSous.Location = New System.Drawing.Point(832, 206)
        Me.btnEnregistrerSous.Name = "btnEnregistrerSous"
        Me.btnEnregistrerSous.Size = New System.Drawing.Size(119, 23)
        Me.btnEnregistrerSous.TabIndex = 9
        Me.btnEnregistrerSous.Text = "Enregister sous..."
        Me.btnEnregistrerSous.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 583)
        Me.Controls.Add(Me.btnEnregistrerSous)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbSetups)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboTracks)
        Me.Controls.Add(Me.cboCars)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "ACSM Setups Manager pour Assetto Corsa v0.1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.WING_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WING_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOE_OUT_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOE_OUT_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOE_OUT_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TOE_OUT_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPRING_RATE_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPRING_RATE_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPRING_RATE_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPRING_RATE_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROD_LENGTH_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROD_LENGTH_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROD_LENGTH_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROD_LENGTH_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROD_LENGTH_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRESSURE_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRESSURE_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRESSURE_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRESSURE_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PACKER_RANGE_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PACKER_RANGE_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PACKER_RANGE_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PACKER_RANGE_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INTERNAL_GEAR_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INTERNAL_GEAR_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INTERNAL_GEAR_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INTERNAL_GEAR_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INTERNAL_GEAR_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INTERNAL_GEAR_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GEARSET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FUEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FRONT_BIAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FINAL_RATIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FF_DAMPER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FF_FEEDBACK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENGINE_LIMITER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIFF_COAST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIFF_POWER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_REBOUND_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_REBOUND_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_REBOUND_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_REBOUND_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_BUMP_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_BUMP_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_BUMP_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_FAST_BUMP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_REBOUND_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_REBOUND_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_REBOUND_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_REBOUND_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_BUMP_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_BUMP_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_BUMP_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAMP_BUMP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAMBER_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAMBER_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAMBER_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAMBER_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUMP_STOP_RATE_RR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUMP_STOP_RATE_LR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUMP_STOP_RATE_RF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUMP_STOP_RATE_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARB_REAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARB_FRONT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
