Partial Class frm4MixColors
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.CBComponenteSpeculare = New System.Windows.Forms.CheckBox()
        Me.SBPigm4 = New System.Windows.Forms.HScrollBar()
        Me.txtIndiceRifrazione = New System.Windows.Forms.NumericUpDown()
        Me.lblPigm4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblPercPigm = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PanelColori = New System.Windows.Forms.Panel()
        Me.lblPigm3 = New System.Windows.Forms.Label()
        Me.lblPigm2 = New System.Windows.Forms.Label()
        Me.lblPigm1 = New System.Windows.Forms.Label()
        Me.PB231 = New System.Windows.Forms.PictureBox()
        Me.PB230 = New System.Windows.Forms.PictureBox()
        Me.PB229 = New System.Windows.Forms.PictureBox()
        Me.PB228 = New System.Windows.Forms.PictureBox()
        Me.PB227 = New System.Windows.Forms.PictureBox()
        Me.PB226 = New System.Windows.Forms.PictureBox()
        Me.PB225 = New System.Windows.Forms.PictureBox()
        Me.PB224 = New System.Windows.Forms.PictureBox()
        Me.PB223 = New System.Windows.Forms.PictureBox()
        Me.PB222 = New System.Windows.Forms.PictureBox()
        Me.PB221 = New System.Windows.Forms.PictureBox()
        Me.PB220 = New System.Windows.Forms.PictureBox()
        Me.PB219 = New System.Windows.Forms.PictureBox()
        Me.PB218 = New System.Windows.Forms.PictureBox()
        Me.PB217 = New System.Windows.Forms.PictureBox()
        Me.PB216 = New System.Windows.Forms.PictureBox()
        Me.PB215 = New System.Windows.Forms.PictureBox()
        Me.PB214 = New System.Windows.Forms.PictureBox()
        Me.PB213 = New System.Windows.Forms.PictureBox()
        Me.PB212 = New System.Windows.Forms.PictureBox()
        Me.PB211 = New System.Windows.Forms.PictureBox()
        Me.PB210 = New System.Windows.Forms.PictureBox()
        Me.PB209 = New System.Windows.Forms.PictureBox()
        Me.PB208 = New System.Windows.Forms.PictureBox()
        Me.PB207 = New System.Windows.Forms.PictureBox()
        Me.PB206 = New System.Windows.Forms.PictureBox()
        Me.PB205 = New System.Windows.Forms.PictureBox()
        Me.PB204 = New System.Windows.Forms.PictureBox()
        Me.PB203 = New System.Windows.Forms.PictureBox()
        Me.PB202 = New System.Windows.Forms.PictureBox()
        Me.PB201 = New System.Windows.Forms.PictureBox()
        Me.PB200 = New System.Windows.Forms.PictureBox()
        Me.PB199 = New System.Windows.Forms.PictureBox()
        Me.PB198 = New System.Windows.Forms.PictureBox()
        Me.PB197 = New System.Windows.Forms.PictureBox()
        Me.PB196 = New System.Windows.Forms.PictureBox()
        Me.PB195 = New System.Windows.Forms.PictureBox()
        Me.PB194 = New System.Windows.Forms.PictureBox()
        Me.PB193 = New System.Windows.Forms.PictureBox()
        Me.PB192 = New System.Windows.Forms.PictureBox()
        Me.PB191 = New System.Windows.Forms.PictureBox()
        Me.PB190 = New System.Windows.Forms.PictureBox()
        Me.PB189 = New System.Windows.Forms.PictureBox()
        Me.PB188 = New System.Windows.Forms.PictureBox()
        Me.PB187 = New System.Windows.Forms.PictureBox()
        Me.PB186 = New System.Windows.Forms.PictureBox()
        Me.PB185 = New System.Windows.Forms.PictureBox()
        Me.PB184 = New System.Windows.Forms.PictureBox()
        Me.PB183 = New System.Windows.Forms.PictureBox()
        Me.PB182 = New System.Windows.Forms.PictureBox()
        Me.PB181 = New System.Windows.Forms.PictureBox()
        Me.PB180 = New System.Windows.Forms.PictureBox()
        Me.PB179 = New System.Windows.Forms.PictureBox()
        Me.PB178 = New System.Windows.Forms.PictureBox()
        Me.PB177 = New System.Windows.Forms.PictureBox()
        Me.PB176 = New System.Windows.Forms.PictureBox()
        Me.PB175 = New System.Windows.Forms.PictureBox()
        Me.PB174 = New System.Windows.Forms.PictureBox()
        Me.PB173 = New System.Windows.Forms.PictureBox()
        Me.PB172 = New System.Windows.Forms.PictureBox()
        Me.PB171 = New System.Windows.Forms.PictureBox()
        Me.PB170 = New System.Windows.Forms.PictureBox()
        Me.PB169 = New System.Windows.Forms.PictureBox()
        Me.PB168 = New System.Windows.Forms.PictureBox()
        Me.PB167 = New System.Windows.Forms.PictureBox()
        Me.PB166 = New System.Windows.Forms.PictureBox()
        Me.PB165 = New System.Windows.Forms.PictureBox()
        Me.PB164 = New System.Windows.Forms.PictureBox()
        Me.PB163 = New System.Windows.Forms.PictureBox()
        Me.PB162 = New System.Windows.Forms.PictureBox()
        Me.PB161 = New System.Windows.Forms.PictureBox()
        Me.PB160 = New System.Windows.Forms.PictureBox()
        Me.PB159 = New System.Windows.Forms.PictureBox()
        Me.PB158 = New System.Windows.Forms.PictureBox()
        Me.PB157 = New System.Windows.Forms.PictureBox()
        Me.PB156 = New System.Windows.Forms.PictureBox()
        Me.PB155 = New System.Windows.Forms.PictureBox()
        Me.PB154 = New System.Windows.Forms.PictureBox()
        Me.PB153 = New System.Windows.Forms.PictureBox()
        Me.PB152 = New System.Windows.Forms.PictureBox()
        Me.PB151 = New System.Windows.Forms.PictureBox()
        Me.PB150 = New System.Windows.Forms.PictureBox()
        Me.PB149 = New System.Windows.Forms.PictureBox()
        Me.PB148 = New System.Windows.Forms.PictureBox()
        Me.PB147 = New System.Windows.Forms.PictureBox()
        Me.PB146 = New System.Windows.Forms.PictureBox()
        Me.PB145 = New System.Windows.Forms.PictureBox()
        Me.PB144 = New System.Windows.Forms.PictureBox()
        Me.PB143 = New System.Windows.Forms.PictureBox()
        Me.PB142 = New System.Windows.Forms.PictureBox()
        Me.PB141 = New System.Windows.Forms.PictureBox()
        Me.PB140 = New System.Windows.Forms.PictureBox()
        Me.PB139 = New System.Windows.Forms.PictureBox()
        Me.PB138 = New System.Windows.Forms.PictureBox()
        Me.PB137 = New System.Windows.Forms.PictureBox()
        Me.PB136 = New System.Windows.Forms.PictureBox()
        Me.PB135 = New System.Windows.Forms.PictureBox()
        Me.PB134 = New System.Windows.Forms.PictureBox()
        Me.PB133 = New System.Windows.Forms.PictureBox()
        Me.PB132 = New System.Windows.Forms.PictureBox()
        Me.PB131 = New System.Windows.Forms.PictureBox()
        Me.PB130 = New System.Windows.Forms.PictureBox()
        Me.PB129 = New System.Windows.Forms.PictureBox()
        Me.PB128 = New System.Windows.Forms.PictureBox()
        Me.PB127 = New System.Windows.Forms.PictureBox()
        Me.PB126 = New System.Windows.Forms.PictureBox()
        Me.PB125 = New System.Windows.Forms.PictureBox()
        Me.PB124 = New System.Windows.Forms.PictureBox()
        Me.PB123 = New System.Windows.Forms.PictureBox()
        Me.PB122 = New System.Windows.Forms.PictureBox()
        Me.PB121 = New System.Windows.Forms.PictureBox()
        Me.PB120 = New System.Windows.Forms.PictureBox()
        Me.PB119 = New System.Windows.Forms.PictureBox()
        Me.PB118 = New System.Windows.Forms.PictureBox()
        Me.PB117 = New System.Windows.Forms.PictureBox()
        Me.PB116 = New System.Windows.Forms.PictureBox()
        Me.PB115 = New System.Windows.Forms.PictureBox()
        Me.PB114 = New System.Windows.Forms.PictureBox()
        Me.PB113 = New System.Windows.Forms.PictureBox()
        Me.PB112 = New System.Windows.Forms.PictureBox()
        Me.PB111 = New System.Windows.Forms.PictureBox()
        Me.PB110 = New System.Windows.Forms.PictureBox()
        Me.PB109 = New System.Windows.Forms.PictureBox()
        Me.PB108 = New System.Windows.Forms.PictureBox()
        Me.PB107 = New System.Windows.Forms.PictureBox()
        Me.PB106 = New System.Windows.Forms.PictureBox()
        Me.PB105 = New System.Windows.Forms.PictureBox()
        Me.PB104 = New System.Windows.Forms.PictureBox()
        Me.PB103 = New System.Windows.Forms.PictureBox()
        Me.PB102 = New System.Windows.Forms.PictureBox()
        Me.PB101 = New System.Windows.Forms.PictureBox()
        Me.PB100 = New System.Windows.Forms.PictureBox()
        Me.PB99 = New System.Windows.Forms.PictureBox()
        Me.PB98 = New System.Windows.Forms.PictureBox()
        Me.PB97 = New System.Windows.Forms.PictureBox()
        Me.PB96 = New System.Windows.Forms.PictureBox()
        Me.PB95 = New System.Windows.Forms.PictureBox()
        Me.PB94 = New System.Windows.Forms.PictureBox()
        Me.PB93 = New System.Windows.Forms.PictureBox()
        Me.PB92 = New System.Windows.Forms.PictureBox()
        Me.PB91 = New System.Windows.Forms.PictureBox()
        Me.PB90 = New System.Windows.Forms.PictureBox()
        Me.PB89 = New System.Windows.Forms.PictureBox()
        Me.PB88 = New System.Windows.Forms.PictureBox()
        Me.PB87 = New System.Windows.Forms.PictureBox()
        Me.PB86 = New System.Windows.Forms.PictureBox()
        Me.PB85 = New System.Windows.Forms.PictureBox()
        Me.PB84 = New System.Windows.Forms.PictureBox()
        Me.PB83 = New System.Windows.Forms.PictureBox()
        Me.PB82 = New System.Windows.Forms.PictureBox()
        Me.PB81 = New System.Windows.Forms.PictureBox()
        Me.PB80 = New System.Windows.Forms.PictureBox()
        Me.PB79 = New System.Windows.Forms.PictureBox()
        Me.PB78 = New System.Windows.Forms.PictureBox()
        Me.PB77 = New System.Windows.Forms.PictureBox()
        Me.PB76 = New System.Windows.Forms.PictureBox()
        Me.PB75 = New System.Windows.Forms.PictureBox()
        Me.PB74 = New System.Windows.Forms.PictureBox()
        Me.PB73 = New System.Windows.Forms.PictureBox()
        Me.PB72 = New System.Windows.Forms.PictureBox()
        Me.PB71 = New System.Windows.Forms.PictureBox()
        Me.PB70 = New System.Windows.Forms.PictureBox()
        Me.PB69 = New System.Windows.Forms.PictureBox()
        Me.PB68 = New System.Windows.Forms.PictureBox()
        Me.PB67 = New System.Windows.Forms.PictureBox()
        Me.PB66 = New System.Windows.Forms.PictureBox()
        Me.PB65 = New System.Windows.Forms.PictureBox()
        Me.PB64 = New System.Windows.Forms.PictureBox()
        Me.PB63 = New System.Windows.Forms.PictureBox()
        Me.PB62 = New System.Windows.Forms.PictureBox()
        Me.PB61 = New System.Windows.Forms.PictureBox()
        Me.PB60 = New System.Windows.Forms.PictureBox()
        Me.PB59 = New System.Windows.Forms.PictureBox()
        Me.PB58 = New System.Windows.Forms.PictureBox()
        Me.PB57 = New System.Windows.Forms.PictureBox()
        Me.PB56 = New System.Windows.Forms.PictureBox()
        Me.PB55 = New System.Windows.Forms.PictureBox()
        Me.PB54 = New System.Windows.Forms.PictureBox()
        Me.PB53 = New System.Windows.Forms.PictureBox()
        Me.PB52 = New System.Windows.Forms.PictureBox()
        Me.PB51 = New System.Windows.Forms.PictureBox()
        Me.PB50 = New System.Windows.Forms.PictureBox()
        Me.PB49 = New System.Windows.Forms.PictureBox()
        Me.PB48 = New System.Windows.Forms.PictureBox()
        Me.PB47 = New System.Windows.Forms.PictureBox()
        Me.PB46 = New System.Windows.Forms.PictureBox()
        Me.PB45 = New System.Windows.Forms.PictureBox()
        Me.PB44 = New System.Windows.Forms.PictureBox()
        Me.PB43 = New System.Windows.Forms.PictureBox()
        Me.PB42 = New System.Windows.Forms.PictureBox()
        Me.PB41 = New System.Windows.Forms.PictureBox()
        Me.PB40 = New System.Windows.Forms.PictureBox()
        Me.PB39 = New System.Windows.Forms.PictureBox()
        Me.PB38 = New System.Windows.Forms.PictureBox()
        Me.PB37 = New System.Windows.Forms.PictureBox()
        Me.PB36 = New System.Windows.Forms.PictureBox()
        Me.PB35 = New System.Windows.Forms.PictureBox()
        Me.PB34 = New System.Windows.Forms.PictureBox()
        Me.PB33 = New System.Windows.Forms.PictureBox()
        Me.PB32 = New System.Windows.Forms.PictureBox()
        Me.PB31 = New System.Windows.Forms.PictureBox()
        Me.PB30 = New System.Windows.Forms.PictureBox()
        Me.PB29 = New System.Windows.Forms.PictureBox()
        Me.PB28 = New System.Windows.Forms.PictureBox()
        Me.PB27 = New System.Windows.Forms.PictureBox()
        Me.PB26 = New System.Windows.Forms.PictureBox()
        Me.PB25 = New System.Windows.Forms.PictureBox()
        Me.PB24 = New System.Windows.Forms.PictureBox()
        Me.PB23 = New System.Windows.Forms.PictureBox()
        Me.PB22 = New System.Windows.Forms.PictureBox()
        Me.PB21 = New System.Windows.Forms.PictureBox()
        Me.PB20 = New System.Windows.Forms.PictureBox()
        Me.PB19 = New System.Windows.Forms.PictureBox()
        Me.PB18 = New System.Windows.Forms.PictureBox()
        Me.PB17 = New System.Windows.Forms.PictureBox()
        Me.PB16 = New System.Windows.Forms.PictureBox()
        Me.PB15 = New System.Windows.Forms.PictureBox()
        Me.PB14 = New System.Windows.Forms.PictureBox()
        Me.PB13 = New System.Windows.Forms.PictureBox()
        Me.PB12 = New System.Windows.Forms.PictureBox()
        Me.PB11 = New System.Windows.Forms.PictureBox()
        Me.PB10 = New System.Windows.Forms.PictureBox()
        Me.PB9 = New System.Windows.Forms.PictureBox()
        Me.PB8 = New System.Windows.Forms.PictureBox()
        Me.PB7 = New System.Windows.Forms.PictureBox()
        Me.PB6 = New System.Windows.Forms.PictureBox()
        Me.PB5 = New System.Windows.Forms.PictureBox()
        Me.PB4 = New System.Windows.Forms.PictureBox()
        Me.PB3 = New System.Windows.Forms.PictureBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtIndiceRifrazione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelColori.SuspendLayout()
        CType(Me.PB231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbIlluminant)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(879, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 64)
        Me.GroupBox2.TabIndex = 166
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Illuminant"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Items.AddRange(New Object() {"A", "C", "D50", "D55", "D65", "D75", "F2", "F7", "F11"})
        Me.cmbIlluminant.Location = New System.Drawing.Point(16, 24)
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(88, 26)
        Me.cmbIlluminant.TabIndex = 0
        '
        'CBComponenteSpeculare
        '
        Me.CBComponenteSpeculare.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBComponenteSpeculare.Location = New System.Drawing.Point(743, 148)
        Me.CBComponenteSpeculare.Name = "CBComponenteSpeculare"
        Me.CBComponenteSpeculare.Size = New System.Drawing.Size(248, 40)
        Me.CBComponenteSpeculare.TabIndex = 167
        Me.CBComponenteSpeculare.Text = "Specular component included"
        Me.CBComponenteSpeculare.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SBPigm4
        '
        Me.SBPigm4.LargeChange = 1
        Me.SBPigm4.Location = New System.Drawing.Point(10, 44)
        Me.SBPigm4.Name = "SBPigm4"
        Me.SBPigm4.Size = New System.Drawing.Size(230, 24)
        Me.SBPigm4.TabIndex = 169
        '
        'txtIndiceRifrazione
        '
        Me.txtIndiceRifrazione.DecimalPlaces = 3
        Me.txtIndiceRifrazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndiceRifrazione.Increment = New Decimal(New Integer() {25, 0, 0, 196608})
        Me.txtIndiceRifrazione.Location = New System.Drawing.Point(16, 24)
        Me.txtIndiceRifrazione.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtIndiceRifrazione.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtIndiceRifrazione.Name = "txtIndiceRifrazione"
        Me.txtIndiceRifrazione.Size = New System.Drawing.Size(120, 24)
        Me.txtIndiceRifrazione.TabIndex = 172
        Me.txtIndiceRifrazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtIndiceRifrazione.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblPigm4
        '
        Me.lblPigm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPigm4.Location = New System.Drawing.Point(7, 19)
        Me.lblPigm4.Name = "lblPigm4"
        Me.lblPigm4.Size = New System.Drawing.Size(112, 21)
        Me.lblPigm4.TabIndex = 283
        Me.lblPigm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(742, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 64)
        Me.GroupBox1.TabIndex = 285
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(16, 24)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(88, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtIndiceRifrazione)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(743, 78)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(152, 64)
        Me.GroupBox3.TabIndex = 286
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Refraction index"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblPercPigm)
        Me.GroupBox4.Controls.Add(Me.lblPigm4)
        Me.GroupBox4.Controls.Add(Me.SBPigm4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(743, 194)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(256, 78)
        Me.GroupBox4.TabIndex = 287
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pigment concentration"
        '
        'lblPercPigm
        '
        Me.lblPercPigm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercPigm.Location = New System.Drawing.Point(170, 18)
        Me.lblPercPigm.Name = "lblPercPigm"
        Me.lblPercPigm.Size = New System.Drawing.Size(40, 21)
        Me.lblPercPigm.TabIndex = 284
        Me.lblPercPigm.Text = "0"
        Me.lblPercPigm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(216, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 21)
        Me.Label3.TabIndex = 288
        Me.Label3.Text = "%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 702)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(696, 10)
        Me.ProgressBar1.TabIndex = 289
        Me.ProgressBar1.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(753, 486)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(182, 48)
        Me.Button1.TabIndex = 288
        Me.Button1.Text = "Show colours"
        '
        'PanelColori
        '
        Me.PanelColori.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelColori.Controls.Add(Me.lblPigm3)
        Me.PanelColori.Controls.Add(Me.lblPigm2)
        Me.PanelColori.Controls.Add(Me.lblPigm1)
        Me.PanelColori.Controls.Add(Me.PB231)
        Me.PanelColori.Controls.Add(Me.PB230)
        Me.PanelColori.Controls.Add(Me.PB229)
        Me.PanelColori.Controls.Add(Me.PB228)
        Me.PanelColori.Controls.Add(Me.PB227)
        Me.PanelColori.Controls.Add(Me.PB226)
        Me.PanelColori.Controls.Add(Me.PB225)
        Me.PanelColori.Controls.Add(Me.PB224)
        Me.PanelColori.Controls.Add(Me.PB223)
        Me.PanelColori.Controls.Add(Me.PB222)
        Me.PanelColori.Controls.Add(Me.PB221)
        Me.PanelColori.Controls.Add(Me.PB220)
        Me.PanelColori.Controls.Add(Me.PB219)
        Me.PanelColori.Controls.Add(Me.PB218)
        Me.PanelColori.Controls.Add(Me.PB217)
        Me.PanelColori.Controls.Add(Me.PB216)
        Me.PanelColori.Controls.Add(Me.PB215)
        Me.PanelColori.Controls.Add(Me.PB214)
        Me.PanelColori.Controls.Add(Me.PB213)
        Me.PanelColori.Controls.Add(Me.PB212)
        Me.PanelColori.Controls.Add(Me.PB211)
        Me.PanelColori.Controls.Add(Me.PB210)
        Me.PanelColori.Controls.Add(Me.PB209)
        Me.PanelColori.Controls.Add(Me.PB208)
        Me.PanelColori.Controls.Add(Me.PB207)
        Me.PanelColori.Controls.Add(Me.PB206)
        Me.PanelColori.Controls.Add(Me.PB205)
        Me.PanelColori.Controls.Add(Me.PB204)
        Me.PanelColori.Controls.Add(Me.PB203)
        Me.PanelColori.Controls.Add(Me.PB202)
        Me.PanelColori.Controls.Add(Me.PB201)
        Me.PanelColori.Controls.Add(Me.PB200)
        Me.PanelColori.Controls.Add(Me.PB199)
        Me.PanelColori.Controls.Add(Me.PB198)
        Me.PanelColori.Controls.Add(Me.PB197)
        Me.PanelColori.Controls.Add(Me.PB196)
        Me.PanelColori.Controls.Add(Me.PB195)
        Me.PanelColori.Controls.Add(Me.PB194)
        Me.PanelColori.Controls.Add(Me.PB193)
        Me.PanelColori.Controls.Add(Me.PB192)
        Me.PanelColori.Controls.Add(Me.PB191)
        Me.PanelColori.Controls.Add(Me.PB190)
        Me.PanelColori.Controls.Add(Me.PB189)
        Me.PanelColori.Controls.Add(Me.PB188)
        Me.PanelColori.Controls.Add(Me.PB187)
        Me.PanelColori.Controls.Add(Me.PB186)
        Me.PanelColori.Controls.Add(Me.PB185)
        Me.PanelColori.Controls.Add(Me.PB184)
        Me.PanelColori.Controls.Add(Me.PB183)
        Me.PanelColori.Controls.Add(Me.PB182)
        Me.PanelColori.Controls.Add(Me.PB181)
        Me.PanelColori.Controls.Add(Me.PB180)
        Me.PanelColori.Controls.Add(Me.PB179)
        Me.PanelColori.Controls.Add(Me.PB178)
        Me.PanelColori.Controls.Add(Me.PB177)
        Me.PanelColori.Controls.Add(Me.PB176)
        Me.PanelColori.Controls.Add(Me.PB175)
        Me.PanelColori.Controls.Add(Me.PB174)
        Me.PanelColori.Controls.Add(Me.PB173)
        Me.PanelColori.Controls.Add(Me.PB172)
        Me.PanelColori.Controls.Add(Me.PB171)
        Me.PanelColori.Controls.Add(Me.PB170)
        Me.PanelColori.Controls.Add(Me.PB169)
        Me.PanelColori.Controls.Add(Me.PB168)
        Me.PanelColori.Controls.Add(Me.PB167)
        Me.PanelColori.Controls.Add(Me.PB166)
        Me.PanelColori.Controls.Add(Me.PB165)
        Me.PanelColori.Controls.Add(Me.PB164)
        Me.PanelColori.Controls.Add(Me.PB163)
        Me.PanelColori.Controls.Add(Me.PB162)
        Me.PanelColori.Controls.Add(Me.PB161)
        Me.PanelColori.Controls.Add(Me.PB160)
        Me.PanelColori.Controls.Add(Me.PB159)
        Me.PanelColori.Controls.Add(Me.PB158)
        Me.PanelColori.Controls.Add(Me.PB157)
        Me.PanelColori.Controls.Add(Me.PB156)
        Me.PanelColori.Controls.Add(Me.PB155)
        Me.PanelColori.Controls.Add(Me.PB154)
        Me.PanelColori.Controls.Add(Me.PB153)
        Me.PanelColori.Controls.Add(Me.PB152)
        Me.PanelColori.Controls.Add(Me.PB151)
        Me.PanelColori.Controls.Add(Me.PB150)
        Me.PanelColori.Controls.Add(Me.PB149)
        Me.PanelColori.Controls.Add(Me.PB148)
        Me.PanelColori.Controls.Add(Me.PB147)
        Me.PanelColori.Controls.Add(Me.PB146)
        Me.PanelColori.Controls.Add(Me.PB145)
        Me.PanelColori.Controls.Add(Me.PB144)
        Me.PanelColori.Controls.Add(Me.PB143)
        Me.PanelColori.Controls.Add(Me.PB142)
        Me.PanelColori.Controls.Add(Me.PB141)
        Me.PanelColori.Controls.Add(Me.PB140)
        Me.PanelColori.Controls.Add(Me.PB139)
        Me.PanelColori.Controls.Add(Me.PB138)
        Me.PanelColori.Controls.Add(Me.PB137)
        Me.PanelColori.Controls.Add(Me.PB136)
        Me.PanelColori.Controls.Add(Me.PB135)
        Me.PanelColori.Controls.Add(Me.PB134)
        Me.PanelColori.Controls.Add(Me.PB133)
        Me.PanelColori.Controls.Add(Me.PB132)
        Me.PanelColori.Controls.Add(Me.PB131)
        Me.PanelColori.Controls.Add(Me.PB130)
        Me.PanelColori.Controls.Add(Me.PB129)
        Me.PanelColori.Controls.Add(Me.PB128)
        Me.PanelColori.Controls.Add(Me.PB127)
        Me.PanelColori.Controls.Add(Me.PB126)
        Me.PanelColori.Controls.Add(Me.PB125)
        Me.PanelColori.Controls.Add(Me.PB124)
        Me.PanelColori.Controls.Add(Me.PB123)
        Me.PanelColori.Controls.Add(Me.PB122)
        Me.PanelColori.Controls.Add(Me.PB121)
        Me.PanelColori.Controls.Add(Me.PB120)
        Me.PanelColori.Controls.Add(Me.PB119)
        Me.PanelColori.Controls.Add(Me.PB118)
        Me.PanelColori.Controls.Add(Me.PB117)
        Me.PanelColori.Controls.Add(Me.PB116)
        Me.PanelColori.Controls.Add(Me.PB115)
        Me.PanelColori.Controls.Add(Me.PB114)
        Me.PanelColori.Controls.Add(Me.PB113)
        Me.PanelColori.Controls.Add(Me.PB112)
        Me.PanelColori.Controls.Add(Me.PB111)
        Me.PanelColori.Controls.Add(Me.PB110)
        Me.PanelColori.Controls.Add(Me.PB109)
        Me.PanelColori.Controls.Add(Me.PB108)
        Me.PanelColori.Controls.Add(Me.PB107)
        Me.PanelColori.Controls.Add(Me.PB106)
        Me.PanelColori.Controls.Add(Me.PB105)
        Me.PanelColori.Controls.Add(Me.PB104)
        Me.PanelColori.Controls.Add(Me.PB103)
        Me.PanelColori.Controls.Add(Me.PB102)
        Me.PanelColori.Controls.Add(Me.PB101)
        Me.PanelColori.Controls.Add(Me.PB100)
        Me.PanelColori.Controls.Add(Me.PB99)
        Me.PanelColori.Controls.Add(Me.PB98)
        Me.PanelColori.Controls.Add(Me.PB97)
        Me.PanelColori.Controls.Add(Me.PB96)
        Me.PanelColori.Controls.Add(Me.PB95)
        Me.PanelColori.Controls.Add(Me.PB94)
        Me.PanelColori.Controls.Add(Me.PB93)
        Me.PanelColori.Controls.Add(Me.PB92)
        Me.PanelColori.Controls.Add(Me.PB91)
        Me.PanelColori.Controls.Add(Me.PB90)
        Me.PanelColori.Controls.Add(Me.PB89)
        Me.PanelColori.Controls.Add(Me.PB88)
        Me.PanelColori.Controls.Add(Me.PB87)
        Me.PanelColori.Controls.Add(Me.PB86)
        Me.PanelColori.Controls.Add(Me.PB85)
        Me.PanelColori.Controls.Add(Me.PB84)
        Me.PanelColori.Controls.Add(Me.PB83)
        Me.PanelColori.Controls.Add(Me.PB82)
        Me.PanelColori.Controls.Add(Me.PB81)
        Me.PanelColori.Controls.Add(Me.PB80)
        Me.PanelColori.Controls.Add(Me.PB79)
        Me.PanelColori.Controls.Add(Me.PB78)
        Me.PanelColori.Controls.Add(Me.PB77)
        Me.PanelColori.Controls.Add(Me.PB76)
        Me.PanelColori.Controls.Add(Me.PB75)
        Me.PanelColori.Controls.Add(Me.PB74)
        Me.PanelColori.Controls.Add(Me.PB73)
        Me.PanelColori.Controls.Add(Me.PB72)
        Me.PanelColori.Controls.Add(Me.PB71)
        Me.PanelColori.Controls.Add(Me.PB70)
        Me.PanelColori.Controls.Add(Me.PB69)
        Me.PanelColori.Controls.Add(Me.PB68)
        Me.PanelColori.Controls.Add(Me.PB67)
        Me.PanelColori.Controls.Add(Me.PB66)
        Me.PanelColori.Controls.Add(Me.PB65)
        Me.PanelColori.Controls.Add(Me.PB64)
        Me.PanelColori.Controls.Add(Me.PB63)
        Me.PanelColori.Controls.Add(Me.PB62)
        Me.PanelColori.Controls.Add(Me.PB61)
        Me.PanelColori.Controls.Add(Me.PB60)
        Me.PanelColori.Controls.Add(Me.PB59)
        Me.PanelColori.Controls.Add(Me.PB58)
        Me.PanelColori.Controls.Add(Me.PB57)
        Me.PanelColori.Controls.Add(Me.PB56)
        Me.PanelColori.Controls.Add(Me.PB55)
        Me.PanelColori.Controls.Add(Me.PB54)
        Me.PanelColori.Controls.Add(Me.PB53)
        Me.PanelColori.Controls.Add(Me.PB52)
        Me.PanelColori.Controls.Add(Me.PB51)
        Me.PanelColori.Controls.Add(Me.PB50)
        Me.PanelColori.Controls.Add(Me.PB49)
        Me.PanelColori.Controls.Add(Me.PB48)
        Me.PanelColori.Controls.Add(Me.PB47)
        Me.PanelColori.Controls.Add(Me.PB46)
        Me.PanelColori.Controls.Add(Me.PB45)
        Me.PanelColori.Controls.Add(Me.PB44)
        Me.PanelColori.Controls.Add(Me.PB43)
        Me.PanelColori.Controls.Add(Me.PB42)
        Me.PanelColori.Controls.Add(Me.PB41)
        Me.PanelColori.Controls.Add(Me.PB40)
        Me.PanelColori.Controls.Add(Me.PB39)
        Me.PanelColori.Controls.Add(Me.PB38)
        Me.PanelColori.Controls.Add(Me.PB37)
        Me.PanelColori.Controls.Add(Me.PB36)
        Me.PanelColori.Controls.Add(Me.PB35)
        Me.PanelColori.Controls.Add(Me.PB34)
        Me.PanelColori.Controls.Add(Me.PB33)
        Me.PanelColori.Controls.Add(Me.PB32)
        Me.PanelColori.Controls.Add(Me.PB31)
        Me.PanelColori.Controls.Add(Me.PB30)
        Me.PanelColori.Controls.Add(Me.PB29)
        Me.PanelColori.Controls.Add(Me.PB28)
        Me.PanelColori.Controls.Add(Me.PB27)
        Me.PanelColori.Controls.Add(Me.PB26)
        Me.PanelColori.Controls.Add(Me.PB25)
        Me.PanelColori.Controls.Add(Me.PB24)
        Me.PanelColori.Controls.Add(Me.PB23)
        Me.PanelColori.Controls.Add(Me.PB22)
        Me.PanelColori.Controls.Add(Me.PB21)
        Me.PanelColori.Controls.Add(Me.PB20)
        Me.PanelColori.Controls.Add(Me.PB19)
        Me.PanelColori.Controls.Add(Me.PB18)
        Me.PanelColori.Controls.Add(Me.PB17)
        Me.PanelColori.Controls.Add(Me.PB16)
        Me.PanelColori.Controls.Add(Me.PB15)
        Me.PanelColori.Controls.Add(Me.PB14)
        Me.PanelColori.Controls.Add(Me.PB13)
        Me.PanelColori.Controls.Add(Me.PB12)
        Me.PanelColori.Controls.Add(Me.PB11)
        Me.PanelColori.Controls.Add(Me.PB10)
        Me.PanelColori.Controls.Add(Me.PB9)
        Me.PanelColori.Controls.Add(Me.PB8)
        Me.PanelColori.Controls.Add(Me.PB7)
        Me.PanelColori.Controls.Add(Me.PB6)
        Me.PanelColori.Controls.Add(Me.PB5)
        Me.PanelColori.Controls.Add(Me.PB4)
        Me.PanelColori.Controls.Add(Me.PB3)
        Me.PanelColori.Controls.Add(Me.PB2)
        Me.PanelColori.Controls.Add(Me.PB1)
        Me.PanelColori.Location = New System.Drawing.Point(12, 8)
        Me.PanelColori.Name = "PanelColori"
        Me.PanelColori.Size = New System.Drawing.Size(714, 528)
        Me.PanelColori.TabIndex = 290
        '
        'lblPigm3
        '
        Me.lblPigm3.AutoSize = True
        Me.lblPigm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPigm3.Location = New System.Drawing.Point(68, 492)
        Me.lblPigm3.Name = "lblPigm3"
        Me.lblPigm3.Size = New System.Drawing.Size(74, 18)
        Me.lblPigm3.TabIndex = 283
        Me.lblPigm3.Text = "Pigment 3"
        '
        'lblPigm2
        '
        Me.lblPigm2.AutoSize = True
        Me.lblPigm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPigm2.Location = New System.Drawing.Point(68, 9)
        Me.lblPigm2.Name = "lblPigm2"
        Me.lblPigm2.Size = New System.Drawing.Size(74, 18)
        Me.lblPigm2.TabIndex = 282
        Me.lblPigm2.Text = "Pigment 2"
        '
        'lblPigm1
        '
        Me.lblPigm1.AutoSize = True
        Me.lblPigm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPigm1.Location = New System.Drawing.Point(633, 202)
        Me.lblPigm1.Name = "lblPigm1"
        Me.lblPigm1.Size = New System.Drawing.Size(74, 18)
        Me.lblPigm1.TabIndex = 281
        Me.lblPigm1.Text = "Pigment 1"
        '
        'PB231
        '
        Me.PB231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB231.Location = New System.Drawing.Point(20, 80)
        Me.PB231.Name = "PB231"
        Me.PB231.Size = New System.Drawing.Size(10, 10)
        Me.PB231.TabIndex = 280
        Me.PB231.TabStop = False
        '
        'PB230
        '
        Me.PB230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB230.Location = New System.Drawing.Point(20, 80)
        Me.PB230.Name = "PB230"
        Me.PB230.Size = New System.Drawing.Size(10, 10)
        Me.PB230.TabIndex = 278
        Me.PB230.TabStop = False
        '
        'PB229
        '
        Me.PB229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB229.Location = New System.Drawing.Point(20, 80)
        Me.PB229.Name = "PB229"
        Me.PB229.Size = New System.Drawing.Size(10, 10)
        Me.PB229.TabIndex = 277
        Me.PB229.TabStop = False
        '
        'PB228
        '
        Me.PB228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB228.Location = New System.Drawing.Point(20, 80)
        Me.PB228.Name = "PB228"
        Me.PB228.Size = New System.Drawing.Size(10, 10)
        Me.PB228.TabIndex = 276
        Me.PB228.TabStop = False
        '
        'PB227
        '
        Me.PB227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB227.Location = New System.Drawing.Point(20, 80)
        Me.PB227.Name = "PB227"
        Me.PB227.Size = New System.Drawing.Size(10, 10)
        Me.PB227.TabIndex = 275
        Me.PB227.TabStop = False
        '
        'PB226
        '
        Me.PB226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB226.Location = New System.Drawing.Point(20, 80)
        Me.PB226.Name = "PB226"
        Me.PB226.Size = New System.Drawing.Size(10, 10)
        Me.PB226.TabIndex = 274
        Me.PB226.TabStop = False
        '
        'PB225
        '
        Me.PB225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB225.Location = New System.Drawing.Point(20, 80)
        Me.PB225.Name = "PB225"
        Me.PB225.Size = New System.Drawing.Size(10, 10)
        Me.PB225.TabIndex = 272
        Me.PB225.TabStop = False
        '
        'PB224
        '
        Me.PB224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB224.Location = New System.Drawing.Point(20, 80)
        Me.PB224.Name = "PB224"
        Me.PB224.Size = New System.Drawing.Size(10, 10)
        Me.PB224.TabIndex = 271
        Me.PB224.TabStop = False
        '
        'PB223
        '
        Me.PB223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB223.Location = New System.Drawing.Point(20, 80)
        Me.PB223.Name = "PB223"
        Me.PB223.Size = New System.Drawing.Size(10, 10)
        Me.PB223.TabIndex = 270
        Me.PB223.TabStop = False
        '
        'PB222
        '
        Me.PB222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB222.Location = New System.Drawing.Point(20, 80)
        Me.PB222.Name = "PB222"
        Me.PB222.Size = New System.Drawing.Size(10, 10)
        Me.PB222.TabIndex = 269
        Me.PB222.TabStop = False
        '
        'PB221
        '
        Me.PB221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB221.Location = New System.Drawing.Point(20, 80)
        Me.PB221.Name = "PB221"
        Me.PB221.Size = New System.Drawing.Size(10, 10)
        Me.PB221.TabIndex = 268
        Me.PB221.TabStop = False
        '
        'PB220
        '
        Me.PB220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB220.Location = New System.Drawing.Point(20, 80)
        Me.PB220.Name = "PB220"
        Me.PB220.Size = New System.Drawing.Size(10, 10)
        Me.PB220.TabIndex = 267
        Me.PB220.TabStop = False
        '
        'PB219
        '
        Me.PB219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB219.Location = New System.Drawing.Point(20, 80)
        Me.PB219.Name = "PB219"
        Me.PB219.Size = New System.Drawing.Size(10, 10)
        Me.PB219.TabIndex = 266
        Me.PB219.TabStop = False
        '
        'PB218
        '
        Me.PB218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB218.Location = New System.Drawing.Point(20, 80)
        Me.PB218.Name = "PB218"
        Me.PB218.Size = New System.Drawing.Size(10, 10)
        Me.PB218.TabIndex = 265
        Me.PB218.TabStop = False
        '
        'PB217
        '
        Me.PB217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB217.Location = New System.Drawing.Point(20, 80)
        Me.PB217.Name = "PB217"
        Me.PB217.Size = New System.Drawing.Size(10, 10)
        Me.PB217.TabIndex = 264
        Me.PB217.TabStop = False
        '
        'PB216
        '
        Me.PB216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB216.Location = New System.Drawing.Point(20, 80)
        Me.PB216.Name = "PB216"
        Me.PB216.Size = New System.Drawing.Size(10, 10)
        Me.PB216.TabIndex = 263
        Me.PB216.TabStop = False
        '
        'PB215
        '
        Me.PB215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB215.Location = New System.Drawing.Point(20, 80)
        Me.PB215.Name = "PB215"
        Me.PB215.Size = New System.Drawing.Size(10, 10)
        Me.PB215.TabIndex = 262
        Me.PB215.TabStop = False
        '
        'PB214
        '
        Me.PB214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB214.Location = New System.Drawing.Point(20, 80)
        Me.PB214.Name = "PB214"
        Me.PB214.Size = New System.Drawing.Size(10, 10)
        Me.PB214.TabIndex = 261
        Me.PB214.TabStop = False
        '
        'PB213
        '
        Me.PB213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB213.Location = New System.Drawing.Point(20, 80)
        Me.PB213.Name = "PB213"
        Me.PB213.Size = New System.Drawing.Size(10, 10)
        Me.PB213.TabIndex = 260
        Me.PB213.TabStop = False
        '
        'PB212
        '
        Me.PB212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB212.Location = New System.Drawing.Point(20, 80)
        Me.PB212.Name = "PB212"
        Me.PB212.Size = New System.Drawing.Size(10, 10)
        Me.PB212.TabIndex = 259
        Me.PB212.TabStop = False
        '
        'PB211
        '
        Me.PB211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB211.Location = New System.Drawing.Point(20, 80)
        Me.PB211.Name = "PB211"
        Me.PB211.Size = New System.Drawing.Size(10, 10)
        Me.PB211.TabIndex = 258
        Me.PB211.TabStop = False
        '
        'PB210
        '
        Me.PB210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB210.Location = New System.Drawing.Point(20, 80)
        Me.PB210.Name = "PB210"
        Me.PB210.Size = New System.Drawing.Size(10, 10)
        Me.PB210.TabIndex = 254
        Me.PB210.TabStop = False
        '
        'PB209
        '
        Me.PB209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB209.Location = New System.Drawing.Point(20, 80)
        Me.PB209.Name = "PB209"
        Me.PB209.Size = New System.Drawing.Size(10, 10)
        Me.PB209.TabIndex = 253
        Me.PB209.TabStop = False
        '
        'PB208
        '
        Me.PB208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB208.Location = New System.Drawing.Point(20, 80)
        Me.PB208.Name = "PB208"
        Me.PB208.Size = New System.Drawing.Size(10, 10)
        Me.PB208.TabIndex = 252
        Me.PB208.TabStop = False
        '
        'PB207
        '
        Me.PB207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB207.Location = New System.Drawing.Point(20, 80)
        Me.PB207.Name = "PB207"
        Me.PB207.Size = New System.Drawing.Size(10, 10)
        Me.PB207.TabIndex = 251
        Me.PB207.TabStop = False
        '
        'PB206
        '
        Me.PB206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB206.Location = New System.Drawing.Point(20, 80)
        Me.PB206.Name = "PB206"
        Me.PB206.Size = New System.Drawing.Size(10, 10)
        Me.PB206.TabIndex = 250
        Me.PB206.TabStop = False
        '
        'PB205
        '
        Me.PB205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB205.Location = New System.Drawing.Point(20, 80)
        Me.PB205.Name = "PB205"
        Me.PB205.Size = New System.Drawing.Size(10, 10)
        Me.PB205.TabIndex = 249
        Me.PB205.TabStop = False
        '
        'PB204
        '
        Me.PB204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB204.Location = New System.Drawing.Point(20, 80)
        Me.PB204.Name = "PB204"
        Me.PB204.Size = New System.Drawing.Size(10, 10)
        Me.PB204.TabIndex = 248
        Me.PB204.TabStop = False
        '
        'PB203
        '
        Me.PB203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB203.Location = New System.Drawing.Point(20, 80)
        Me.PB203.Name = "PB203"
        Me.PB203.Size = New System.Drawing.Size(10, 10)
        Me.PB203.TabIndex = 244
        Me.PB203.TabStop = False
        '
        'PB202
        '
        Me.PB202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB202.Location = New System.Drawing.Point(20, 80)
        Me.PB202.Name = "PB202"
        Me.PB202.Size = New System.Drawing.Size(10, 10)
        Me.PB202.TabIndex = 243
        Me.PB202.TabStop = False
        '
        'PB201
        '
        Me.PB201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB201.Location = New System.Drawing.Point(20, 80)
        Me.PB201.Name = "PB201"
        Me.PB201.Size = New System.Drawing.Size(10, 10)
        Me.PB201.TabIndex = 242
        Me.PB201.TabStop = False
        '
        'PB200
        '
        Me.PB200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB200.Location = New System.Drawing.Point(20, 80)
        Me.PB200.Name = "PB200"
        Me.PB200.Size = New System.Drawing.Size(10, 10)
        Me.PB200.TabIndex = 241
        Me.PB200.TabStop = False
        '
        'PB199
        '
        Me.PB199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB199.Location = New System.Drawing.Point(20, 80)
        Me.PB199.Name = "PB199"
        Me.PB199.Size = New System.Drawing.Size(10, 10)
        Me.PB199.TabIndex = 240
        Me.PB199.TabStop = False
        '
        'PB198
        '
        Me.PB198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB198.Location = New System.Drawing.Point(20, 80)
        Me.PB198.Name = "PB198"
        Me.PB198.Size = New System.Drawing.Size(10, 10)
        Me.PB198.TabIndex = 239
        Me.PB198.TabStop = False
        '
        'PB197
        '
        Me.PB197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB197.Location = New System.Drawing.Point(20, 80)
        Me.PB197.Name = "PB197"
        Me.PB197.Size = New System.Drawing.Size(10, 10)
        Me.PB197.TabIndex = 238
        Me.PB197.TabStop = False
        '
        'PB196
        '
        Me.PB196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB196.Location = New System.Drawing.Point(20, 80)
        Me.PB196.Name = "PB196"
        Me.PB196.Size = New System.Drawing.Size(10, 10)
        Me.PB196.TabIndex = 237
        Me.PB196.TabStop = False
        '
        'PB195
        '
        Me.PB195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB195.Location = New System.Drawing.Point(20, 80)
        Me.PB195.Name = "PB195"
        Me.PB195.Size = New System.Drawing.Size(10, 10)
        Me.PB195.TabIndex = 234
        Me.PB195.TabStop = False
        '
        'PB194
        '
        Me.PB194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB194.Location = New System.Drawing.Point(20, 80)
        Me.PB194.Name = "PB194"
        Me.PB194.Size = New System.Drawing.Size(10, 10)
        Me.PB194.TabIndex = 233
        Me.PB194.TabStop = False
        '
        'PB193
        '
        Me.PB193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB193.Location = New System.Drawing.Point(20, 80)
        Me.PB193.Name = "PB193"
        Me.PB193.Size = New System.Drawing.Size(10, 10)
        Me.PB193.TabIndex = 232
        Me.PB193.TabStop = False
        '
        'PB192
        '
        Me.PB192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB192.Location = New System.Drawing.Point(20, 80)
        Me.PB192.Name = "PB192"
        Me.PB192.Size = New System.Drawing.Size(10, 10)
        Me.PB192.TabIndex = 231
        Me.PB192.TabStop = False
        '
        'PB191
        '
        Me.PB191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB191.Location = New System.Drawing.Point(20, 80)
        Me.PB191.Name = "PB191"
        Me.PB191.Size = New System.Drawing.Size(10, 10)
        Me.PB191.TabIndex = 230
        Me.PB191.TabStop = False
        '
        'PB190
        '
        Me.PB190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB190.Location = New System.Drawing.Point(20, 80)
        Me.PB190.Name = "PB190"
        Me.PB190.Size = New System.Drawing.Size(10, 10)
        Me.PB190.TabIndex = 229
        Me.PB190.TabStop = False
        '
        'PB189
        '
        Me.PB189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB189.Location = New System.Drawing.Point(20, 80)
        Me.PB189.Name = "PB189"
        Me.PB189.Size = New System.Drawing.Size(10, 10)
        Me.PB189.TabIndex = 228
        Me.PB189.TabStop = False
        '
        'PB188
        '
        Me.PB188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB188.Location = New System.Drawing.Point(20, 80)
        Me.PB188.Name = "PB188"
        Me.PB188.Size = New System.Drawing.Size(10, 10)
        Me.PB188.TabIndex = 227
        Me.PB188.TabStop = False
        '
        'PB187
        '
        Me.PB187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB187.Location = New System.Drawing.Point(20, 80)
        Me.PB187.Name = "PB187"
        Me.PB187.Size = New System.Drawing.Size(10, 10)
        Me.PB187.TabIndex = 226
        Me.PB187.TabStop = False
        '
        'PB186
        '
        Me.PB186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB186.Location = New System.Drawing.Point(20, 80)
        Me.PB186.Name = "PB186"
        Me.PB186.Size = New System.Drawing.Size(10, 10)
        Me.PB186.TabIndex = 224
        Me.PB186.TabStop = False
        '
        'PB185
        '
        Me.PB185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB185.Location = New System.Drawing.Point(20, 80)
        Me.PB185.Name = "PB185"
        Me.PB185.Size = New System.Drawing.Size(10, 10)
        Me.PB185.TabIndex = 223
        Me.PB185.TabStop = False
        '
        'PB184
        '
        Me.PB184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB184.Location = New System.Drawing.Point(20, 80)
        Me.PB184.Name = "PB184"
        Me.PB184.Size = New System.Drawing.Size(10, 10)
        Me.PB184.TabIndex = 222
        Me.PB184.TabStop = False
        '
        'PB183
        '
        Me.PB183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB183.Location = New System.Drawing.Point(20, 80)
        Me.PB183.Name = "PB183"
        Me.PB183.Size = New System.Drawing.Size(10, 10)
        Me.PB183.TabIndex = 221
        Me.PB183.TabStop = False
        '
        'PB182
        '
        Me.PB182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB182.Location = New System.Drawing.Point(20, 80)
        Me.PB182.Name = "PB182"
        Me.PB182.Size = New System.Drawing.Size(10, 10)
        Me.PB182.TabIndex = 220
        Me.PB182.TabStop = False
        '
        'PB181
        '
        Me.PB181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB181.Location = New System.Drawing.Point(20, 80)
        Me.PB181.Name = "PB181"
        Me.PB181.Size = New System.Drawing.Size(10, 10)
        Me.PB181.TabIndex = 219
        Me.PB181.TabStop = False
        '
        'PB180
        '
        Me.PB180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB180.Location = New System.Drawing.Point(20, 80)
        Me.PB180.Name = "PB180"
        Me.PB180.Size = New System.Drawing.Size(10, 10)
        Me.PB180.TabIndex = 218
        Me.PB180.TabStop = False
        '
        'PB179
        '
        Me.PB179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB179.Location = New System.Drawing.Point(20, 80)
        Me.PB179.Name = "PB179"
        Me.PB179.Size = New System.Drawing.Size(10, 10)
        Me.PB179.TabIndex = 217
        Me.PB179.TabStop = False
        '
        'PB178
        '
        Me.PB178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB178.Location = New System.Drawing.Point(20, 80)
        Me.PB178.Name = "PB178"
        Me.PB178.Size = New System.Drawing.Size(10, 10)
        Me.PB178.TabIndex = 216
        Me.PB178.TabStop = False
        '
        'PB177
        '
        Me.PB177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB177.Location = New System.Drawing.Point(20, 80)
        Me.PB177.Name = "PB177"
        Me.PB177.Size = New System.Drawing.Size(10, 10)
        Me.PB177.TabIndex = 215
        Me.PB177.TabStop = False
        '
        'PB176
        '
        Me.PB176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB176.Location = New System.Drawing.Point(20, 80)
        Me.PB176.Name = "PB176"
        Me.PB176.Size = New System.Drawing.Size(10, 10)
        Me.PB176.TabIndex = 209
        Me.PB176.TabStop = False
        '
        'PB175
        '
        Me.PB175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB175.Location = New System.Drawing.Point(20, 80)
        Me.PB175.Name = "PB175"
        Me.PB175.Size = New System.Drawing.Size(10, 10)
        Me.PB175.TabIndex = 208
        Me.PB175.TabStop = False
        '
        'PB174
        '
        Me.PB174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB174.Location = New System.Drawing.Point(20, 80)
        Me.PB174.Name = "PB174"
        Me.PB174.Size = New System.Drawing.Size(10, 10)
        Me.PB174.TabIndex = 207
        Me.PB174.TabStop = False
        '
        'PB173
        '
        Me.PB173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB173.Location = New System.Drawing.Point(20, 80)
        Me.PB173.Name = "PB173"
        Me.PB173.Size = New System.Drawing.Size(10, 10)
        Me.PB173.TabIndex = 206
        Me.PB173.TabStop = False
        '
        'PB172
        '
        Me.PB172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB172.Location = New System.Drawing.Point(20, 80)
        Me.PB172.Name = "PB172"
        Me.PB172.Size = New System.Drawing.Size(10, 10)
        Me.PB172.TabIndex = 205
        Me.PB172.TabStop = False
        '
        'PB171
        '
        Me.PB171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB171.Location = New System.Drawing.Point(20, 80)
        Me.PB171.Name = "PB171"
        Me.PB171.Size = New System.Drawing.Size(10, 10)
        Me.PB171.TabIndex = 204
        Me.PB171.TabStop = False
        '
        'PB170
        '
        Me.PB170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB170.Location = New System.Drawing.Point(20, 80)
        Me.PB170.Name = "PB170"
        Me.PB170.Size = New System.Drawing.Size(10, 10)
        Me.PB170.TabIndex = 203
        Me.PB170.TabStop = False
        '
        'PB169
        '
        Me.PB169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB169.Location = New System.Drawing.Point(20, 80)
        Me.PB169.Name = "PB169"
        Me.PB169.Size = New System.Drawing.Size(10, 10)
        Me.PB169.TabIndex = 202
        Me.PB169.TabStop = False
        '
        'PB168
        '
        Me.PB168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB168.Location = New System.Drawing.Point(20, 80)
        Me.PB168.Name = "PB168"
        Me.PB168.Size = New System.Drawing.Size(10, 10)
        Me.PB168.TabIndex = 201
        Me.PB168.TabStop = False
        '
        'PB167
        '
        Me.PB167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB167.Location = New System.Drawing.Point(20, 80)
        Me.PB167.Name = "PB167"
        Me.PB167.Size = New System.Drawing.Size(10, 10)
        Me.PB167.TabIndex = 200
        Me.PB167.TabStop = False
        '
        'PB166
        '
        Me.PB166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB166.Location = New System.Drawing.Point(20, 80)
        Me.PB166.Name = "PB166"
        Me.PB166.Size = New System.Drawing.Size(10, 10)
        Me.PB166.TabIndex = 199
        Me.PB166.TabStop = False
        '
        'PB165
        '
        Me.PB165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB165.Location = New System.Drawing.Point(20, 80)
        Me.PB165.Name = "PB165"
        Me.PB165.Size = New System.Drawing.Size(10, 10)
        Me.PB165.TabIndex = 194
        Me.PB165.TabStop = False
        '
        'PB164
        '
        Me.PB164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB164.Location = New System.Drawing.Point(20, 80)
        Me.PB164.Name = "PB164"
        Me.PB164.Size = New System.Drawing.Size(10, 10)
        Me.PB164.TabIndex = 193
        Me.PB164.TabStop = False
        '
        'PB163
        '
        Me.PB163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB163.Location = New System.Drawing.Point(20, 80)
        Me.PB163.Name = "PB163"
        Me.PB163.Size = New System.Drawing.Size(10, 10)
        Me.PB163.TabIndex = 192
        Me.PB163.TabStop = False
        '
        'PB162
        '
        Me.PB162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB162.Location = New System.Drawing.Point(20, 80)
        Me.PB162.Name = "PB162"
        Me.PB162.Size = New System.Drawing.Size(10, 10)
        Me.PB162.TabIndex = 191
        Me.PB162.TabStop = False
        '
        'PB161
        '
        Me.PB161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB161.Location = New System.Drawing.Point(20, 80)
        Me.PB161.Name = "PB161"
        Me.PB161.Size = New System.Drawing.Size(10, 10)
        Me.PB161.TabIndex = 190
        Me.PB161.TabStop = False
        '
        'PB160
        '
        Me.PB160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB160.Location = New System.Drawing.Point(20, 80)
        Me.PB160.Name = "PB160"
        Me.PB160.Size = New System.Drawing.Size(10, 10)
        Me.PB160.TabIndex = 189
        Me.PB160.TabStop = False
        '
        'PB159
        '
        Me.PB159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB159.Location = New System.Drawing.Point(20, 80)
        Me.PB159.Name = "PB159"
        Me.PB159.Size = New System.Drawing.Size(10, 10)
        Me.PB159.TabIndex = 188
        Me.PB159.TabStop = False
        '
        'PB158
        '
        Me.PB158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB158.Location = New System.Drawing.Point(20, 80)
        Me.PB158.Name = "PB158"
        Me.PB158.Size = New System.Drawing.Size(10, 10)
        Me.PB158.TabIndex = 187
        Me.PB158.TabStop = False
        '
        'PB157
        '
        Me.PB157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB157.Location = New System.Drawing.Point(20, 80)
        Me.PB157.Name = "PB157"
        Me.PB157.Size = New System.Drawing.Size(10, 10)
        Me.PB157.TabIndex = 186
        Me.PB157.TabStop = False
        '
        'PB156
        '
        Me.PB156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB156.Location = New System.Drawing.Point(20, 80)
        Me.PB156.Name = "PB156"
        Me.PB156.Size = New System.Drawing.Size(10, 10)
        Me.PB156.TabIndex = 185
        Me.PB156.TabStop = False
        '
        'PB155
        '
        Me.PB155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB155.Location = New System.Drawing.Point(20, 80)
        Me.PB155.Name = "PB155"
        Me.PB155.Size = New System.Drawing.Size(10, 10)
        Me.PB155.TabIndex = 184
        Me.PB155.TabStop = False
        '
        'PB154
        '
        Me.PB154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB154.Location = New System.Drawing.Point(20, 80)
        Me.PB154.Name = "PB154"
        Me.PB154.Size = New System.Drawing.Size(10, 10)
        Me.PB154.TabIndex = 183
        Me.PB154.TabStop = False
        '
        'PB153
        '
        Me.PB153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB153.Location = New System.Drawing.Point(20, 80)
        Me.PB153.Name = "PB153"
        Me.PB153.Size = New System.Drawing.Size(10, 10)
        Me.PB153.TabIndex = 179
        Me.PB153.TabStop = False
        '
        'PB152
        '
        Me.PB152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB152.Location = New System.Drawing.Point(20, 80)
        Me.PB152.Name = "PB152"
        Me.PB152.Size = New System.Drawing.Size(10, 10)
        Me.PB152.TabIndex = 178
        Me.PB152.TabStop = False
        '
        'PB151
        '
        Me.PB151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB151.Location = New System.Drawing.Point(20, 80)
        Me.PB151.Name = "PB151"
        Me.PB151.Size = New System.Drawing.Size(10, 10)
        Me.PB151.TabIndex = 177
        Me.PB151.TabStop = False
        '
        'PB150
        '
        Me.PB150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB150.Location = New System.Drawing.Point(20, 80)
        Me.PB150.Name = "PB150"
        Me.PB150.Size = New System.Drawing.Size(10, 10)
        Me.PB150.TabIndex = 176
        Me.PB150.TabStop = False
        '
        'PB149
        '
        Me.PB149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB149.Location = New System.Drawing.Point(20, 80)
        Me.PB149.Name = "PB149"
        Me.PB149.Size = New System.Drawing.Size(10, 10)
        Me.PB149.TabIndex = 175
        Me.PB149.TabStop = False
        '
        'PB148
        '
        Me.PB148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB148.Location = New System.Drawing.Point(20, 80)
        Me.PB148.Name = "PB148"
        Me.PB148.Size = New System.Drawing.Size(10, 10)
        Me.PB148.TabIndex = 174
        Me.PB148.TabStop = False
        '
        'PB147
        '
        Me.PB147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB147.Location = New System.Drawing.Point(20, 80)
        Me.PB147.Name = "PB147"
        Me.PB147.Size = New System.Drawing.Size(10, 10)
        Me.PB147.TabIndex = 173
        Me.PB147.TabStop = False
        '
        'PB146
        '
        Me.PB146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB146.Location = New System.Drawing.Point(20, 80)
        Me.PB146.Name = "PB146"
        Me.PB146.Size = New System.Drawing.Size(10, 10)
        Me.PB146.TabIndex = 172
        Me.PB146.TabStop = False
        '
        'PB145
        '
        Me.PB145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB145.Location = New System.Drawing.Point(20, 80)
        Me.PB145.Name = "PB145"
        Me.PB145.Size = New System.Drawing.Size(10, 10)
        Me.PB145.TabIndex = 171
        Me.PB145.TabStop = False
        '
        'PB144
        '
        Me.PB144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB144.Location = New System.Drawing.Point(20, 80)
        Me.PB144.Name = "PB144"
        Me.PB144.Size = New System.Drawing.Size(10, 10)
        Me.PB144.TabIndex = 170
        Me.PB144.TabStop = False
        '
        'PB143
        '
        Me.PB143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB143.Location = New System.Drawing.Point(20, 80)
        Me.PB143.Name = "PB143"
        Me.PB143.Size = New System.Drawing.Size(10, 10)
        Me.PB143.TabIndex = 169
        Me.PB143.TabStop = False
        '
        'PB142
        '
        Me.PB142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB142.Location = New System.Drawing.Point(20, 80)
        Me.PB142.Name = "PB142"
        Me.PB142.Size = New System.Drawing.Size(10, 10)
        Me.PB142.TabIndex = 168
        Me.PB142.TabStop = False
        '
        'PB141
        '
        Me.PB141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB141.Location = New System.Drawing.Point(20, 80)
        Me.PB141.Name = "PB141"
        Me.PB141.Size = New System.Drawing.Size(10, 10)
        Me.PB141.TabIndex = 167
        Me.PB141.TabStop = False
        '
        'PB140
        '
        Me.PB140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB140.Location = New System.Drawing.Point(20, 80)
        Me.PB140.Name = "PB140"
        Me.PB140.Size = New System.Drawing.Size(10, 10)
        Me.PB140.TabIndex = 164
        Me.PB140.TabStop = False
        '
        'PB139
        '
        Me.PB139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB139.Location = New System.Drawing.Point(20, 80)
        Me.PB139.Name = "PB139"
        Me.PB139.Size = New System.Drawing.Size(10, 10)
        Me.PB139.TabIndex = 163
        Me.PB139.TabStop = False
        '
        'PB138
        '
        Me.PB138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB138.Location = New System.Drawing.Point(20, 80)
        Me.PB138.Name = "PB138"
        Me.PB138.Size = New System.Drawing.Size(10, 10)
        Me.PB138.TabIndex = 162
        Me.PB138.TabStop = False
        '
        'PB137
        '
        Me.PB137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB137.Location = New System.Drawing.Point(20, 80)
        Me.PB137.Name = "PB137"
        Me.PB137.Size = New System.Drawing.Size(10, 10)
        Me.PB137.TabIndex = 161
        Me.PB137.TabStop = False
        '
        'PB136
        '
        Me.PB136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB136.Location = New System.Drawing.Point(20, 80)
        Me.PB136.Name = "PB136"
        Me.PB136.Size = New System.Drawing.Size(10, 10)
        Me.PB136.TabIndex = 160
        Me.PB136.TabStop = False
        '
        'PB135
        '
        Me.PB135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB135.Location = New System.Drawing.Point(20, 80)
        Me.PB135.Name = "PB135"
        Me.PB135.Size = New System.Drawing.Size(10, 10)
        Me.PB135.TabIndex = 159
        Me.PB135.TabStop = False
        '
        'PB134
        '
        Me.PB134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB134.Location = New System.Drawing.Point(20, 80)
        Me.PB134.Name = "PB134"
        Me.PB134.Size = New System.Drawing.Size(10, 10)
        Me.PB134.TabIndex = 158
        Me.PB134.TabStop = False
        '
        'PB133
        '
        Me.PB133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB133.Location = New System.Drawing.Point(20, 80)
        Me.PB133.Name = "PB133"
        Me.PB133.Size = New System.Drawing.Size(10, 10)
        Me.PB133.TabIndex = 157
        Me.PB133.TabStop = False
        '
        'PB132
        '
        Me.PB132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB132.Location = New System.Drawing.Point(20, 80)
        Me.PB132.Name = "PB132"
        Me.PB132.Size = New System.Drawing.Size(10, 10)
        Me.PB132.TabIndex = 156
        Me.PB132.TabStop = False
        '
        'PB131
        '
        Me.PB131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB131.Location = New System.Drawing.Point(20, 80)
        Me.PB131.Name = "PB131"
        Me.PB131.Size = New System.Drawing.Size(10, 10)
        Me.PB131.TabIndex = 155
        Me.PB131.TabStop = False
        '
        'PB130
        '
        Me.PB130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB130.Location = New System.Drawing.Point(20, 80)
        Me.PB130.Name = "PB130"
        Me.PB130.Size = New System.Drawing.Size(10, 10)
        Me.PB130.TabIndex = 154
        Me.PB130.TabStop = False
        '
        'PB129
        '
        Me.PB129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB129.Location = New System.Drawing.Point(20, 80)
        Me.PB129.Name = "PB129"
        Me.PB129.Size = New System.Drawing.Size(10, 10)
        Me.PB129.TabIndex = 153
        Me.PB129.TabStop = False
        '
        'PB128
        '
        Me.PB128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB128.Location = New System.Drawing.Point(20, 80)
        Me.PB128.Name = "PB128"
        Me.PB128.Size = New System.Drawing.Size(10, 10)
        Me.PB128.TabIndex = 152
        Me.PB128.TabStop = False
        '
        'PB127
        '
        Me.PB127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB127.Location = New System.Drawing.Point(20, 80)
        Me.PB127.Name = "PB127"
        Me.PB127.Size = New System.Drawing.Size(10, 10)
        Me.PB127.TabIndex = 151
        Me.PB127.TabStop = False
        '
        'PB126
        '
        Me.PB126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB126.Location = New System.Drawing.Point(20, 80)
        Me.PB126.Name = "PB126"
        Me.PB126.Size = New System.Drawing.Size(10, 10)
        Me.PB126.TabIndex = 149
        Me.PB126.TabStop = False
        '
        'PB125
        '
        Me.PB125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB125.Location = New System.Drawing.Point(20, 80)
        Me.PB125.Name = "PB125"
        Me.PB125.Size = New System.Drawing.Size(10, 10)
        Me.PB125.TabIndex = 148
        Me.PB125.TabStop = False
        '
        'PB124
        '
        Me.PB124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB124.Location = New System.Drawing.Point(20, 80)
        Me.PB124.Name = "PB124"
        Me.PB124.Size = New System.Drawing.Size(10, 10)
        Me.PB124.TabIndex = 147
        Me.PB124.TabStop = False
        '
        'PB123
        '
        Me.PB123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB123.Location = New System.Drawing.Point(20, 80)
        Me.PB123.Name = "PB123"
        Me.PB123.Size = New System.Drawing.Size(10, 10)
        Me.PB123.TabIndex = 146
        Me.PB123.TabStop = False
        '
        'PB122
        '
        Me.PB122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB122.Location = New System.Drawing.Point(20, 80)
        Me.PB122.Name = "PB122"
        Me.PB122.Size = New System.Drawing.Size(10, 10)
        Me.PB122.TabIndex = 145
        Me.PB122.TabStop = False
        '
        'PB121
        '
        Me.PB121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB121.Location = New System.Drawing.Point(20, 80)
        Me.PB121.Name = "PB121"
        Me.PB121.Size = New System.Drawing.Size(10, 10)
        Me.PB121.TabIndex = 144
        Me.PB121.TabStop = False
        '
        'PB120
        '
        Me.PB120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB120.Location = New System.Drawing.Point(20, 80)
        Me.PB120.Name = "PB120"
        Me.PB120.Size = New System.Drawing.Size(10, 10)
        Me.PB120.TabIndex = 143
        Me.PB120.TabStop = False
        '
        'PB119
        '
        Me.PB119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB119.Location = New System.Drawing.Point(20, 80)
        Me.PB119.Name = "PB119"
        Me.PB119.Size = New System.Drawing.Size(10, 10)
        Me.PB119.TabIndex = 142
        Me.PB119.TabStop = False
        '
        'PB118
        '
        Me.PB118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB118.Location = New System.Drawing.Point(20, 80)
        Me.PB118.Name = "PB118"
        Me.PB118.Size = New System.Drawing.Size(10, 10)
        Me.PB118.TabIndex = 141
        Me.PB118.TabStop = False
        '
        'PB117
        '
        Me.PB117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB117.Location = New System.Drawing.Point(20, 80)
        Me.PB117.Name = "PB117"
        Me.PB117.Size = New System.Drawing.Size(10, 10)
        Me.PB117.TabIndex = 140
        Me.PB117.TabStop = False
        '
        'PB116
        '
        Me.PB116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB116.Location = New System.Drawing.Point(20, 80)
        Me.PB116.Name = "PB116"
        Me.PB116.Size = New System.Drawing.Size(10, 10)
        Me.PB116.TabIndex = 139
        Me.PB116.TabStop = False
        '
        'PB115
        '
        Me.PB115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB115.Location = New System.Drawing.Point(20, 80)
        Me.PB115.Name = "PB115"
        Me.PB115.Size = New System.Drawing.Size(10, 10)
        Me.PB115.TabIndex = 138
        Me.PB115.TabStop = False
        '
        'PB114
        '
        Me.PB114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB114.Location = New System.Drawing.Point(20, 80)
        Me.PB114.Name = "PB114"
        Me.PB114.Size = New System.Drawing.Size(10, 10)
        Me.PB114.TabIndex = 137
        Me.PB114.TabStop = False
        '
        'PB113
        '
        Me.PB113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB113.Location = New System.Drawing.Point(20, 80)
        Me.PB113.Name = "PB113"
        Me.PB113.Size = New System.Drawing.Size(10, 10)
        Me.PB113.TabIndex = 136
        Me.PB113.TabStop = False
        '
        'PB112
        '
        Me.PB112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB112.Location = New System.Drawing.Point(20, 80)
        Me.PB112.Name = "PB112"
        Me.PB112.Size = New System.Drawing.Size(10, 10)
        Me.PB112.TabIndex = 135
        Me.PB112.TabStop = False
        '
        'PB111
        '
        Me.PB111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB111.Location = New System.Drawing.Point(20, 80)
        Me.PB111.Name = "PB111"
        Me.PB111.Size = New System.Drawing.Size(10, 10)
        Me.PB111.TabIndex = 128
        Me.PB111.TabStop = False
        '
        'PB110
        '
        Me.PB110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB110.Location = New System.Drawing.Point(20, 80)
        Me.PB110.Name = "PB110"
        Me.PB110.Size = New System.Drawing.Size(10, 10)
        Me.PB110.TabIndex = 127
        Me.PB110.TabStop = False
        '
        'PB109
        '
        Me.PB109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB109.Location = New System.Drawing.Point(20, 80)
        Me.PB109.Name = "PB109"
        Me.PB109.Size = New System.Drawing.Size(10, 10)
        Me.PB109.TabIndex = 126
        Me.PB109.TabStop = False
        '
        'PB108
        '
        Me.PB108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB108.Location = New System.Drawing.Point(20, 80)
        Me.PB108.Name = "PB108"
        Me.PB108.Size = New System.Drawing.Size(10, 10)
        Me.PB108.TabIndex = 125
        Me.PB108.TabStop = False
        '
        'PB107
        '
        Me.PB107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB107.Location = New System.Drawing.Point(20, 80)
        Me.PB107.Name = "PB107"
        Me.PB107.Size = New System.Drawing.Size(10, 10)
        Me.PB107.TabIndex = 124
        Me.PB107.TabStop = False
        '
        'PB106
        '
        Me.PB106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB106.Location = New System.Drawing.Point(20, 80)
        Me.PB106.Name = "PB106"
        Me.PB106.Size = New System.Drawing.Size(10, 10)
        Me.PB106.TabIndex = 123
        Me.PB106.TabStop = False
        '
        'PB105
        '
        Me.PB105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB105.Location = New System.Drawing.Point(20, 80)
        Me.PB105.Name = "PB105"
        Me.PB105.Size = New System.Drawing.Size(10, 10)
        Me.PB105.TabIndex = 122
        Me.PB105.TabStop = False
        '
        'PB104
        '
        Me.PB104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB104.Location = New System.Drawing.Point(20, 80)
        Me.PB104.Name = "PB104"
        Me.PB104.Size = New System.Drawing.Size(10, 10)
        Me.PB104.TabIndex = 121
        Me.PB104.TabStop = False
        '
        'PB103
        '
        Me.PB103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB103.Location = New System.Drawing.Point(20, 80)
        Me.PB103.Name = "PB103"
        Me.PB103.Size = New System.Drawing.Size(10, 10)
        Me.PB103.TabIndex = 120
        Me.PB103.TabStop = False
        '
        'PB102
        '
        Me.PB102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB102.Location = New System.Drawing.Point(20, 80)
        Me.PB102.Name = "PB102"
        Me.PB102.Size = New System.Drawing.Size(10, 10)
        Me.PB102.TabIndex = 119
        Me.PB102.TabStop = False
        '
        'PB101
        '
        Me.PB101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB101.Location = New System.Drawing.Point(20, 80)
        Me.PB101.Name = "PB101"
        Me.PB101.Size = New System.Drawing.Size(10, 10)
        Me.PB101.TabIndex = 118
        Me.PB101.TabStop = False
        '
        'PB100
        '
        Me.PB100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB100.Location = New System.Drawing.Point(20, 80)
        Me.PB100.Name = "PB100"
        Me.PB100.Size = New System.Drawing.Size(10, 10)
        Me.PB100.TabIndex = 117
        Me.PB100.TabStop = False
        '
        'PB99
        '
        Me.PB99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB99.Location = New System.Drawing.Point(20, 80)
        Me.PB99.Name = "PB99"
        Me.PB99.Size = New System.Drawing.Size(10, 10)
        Me.PB99.TabIndex = 116
        Me.PB99.TabStop = False
        '
        'PB98
        '
        Me.PB98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB98.Location = New System.Drawing.Point(20, 80)
        Me.PB98.Name = "PB98"
        Me.PB98.Size = New System.Drawing.Size(10, 10)
        Me.PB98.TabIndex = 115
        Me.PB98.TabStop = False
        '
        'PB97
        '
        Me.PB97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB97.Location = New System.Drawing.Point(20, 80)
        Me.PB97.Name = "PB97"
        Me.PB97.Size = New System.Drawing.Size(10, 10)
        Me.PB97.TabIndex = 114
        Me.PB97.TabStop = False
        '
        'PB96
        '
        Me.PB96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB96.Location = New System.Drawing.Point(20, 80)
        Me.PB96.Name = "PB96"
        Me.PB96.Size = New System.Drawing.Size(10, 10)
        Me.PB96.TabIndex = 113
        Me.PB96.TabStop = False
        '
        'PB95
        '
        Me.PB95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB95.Location = New System.Drawing.Point(20, 80)
        Me.PB95.Name = "PB95"
        Me.PB95.Size = New System.Drawing.Size(10, 10)
        Me.PB95.TabIndex = 107
        Me.PB95.TabStop = False
        '
        'PB94
        '
        Me.PB94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB94.Location = New System.Drawing.Point(20, 80)
        Me.PB94.Name = "PB94"
        Me.PB94.Size = New System.Drawing.Size(10, 10)
        Me.PB94.TabIndex = 106
        Me.PB94.TabStop = False
        '
        'PB93
        '
        Me.PB93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB93.Location = New System.Drawing.Point(20, 80)
        Me.PB93.Name = "PB93"
        Me.PB93.Size = New System.Drawing.Size(10, 10)
        Me.PB93.TabIndex = 105
        Me.PB93.TabStop = False
        '
        'PB92
        '
        Me.PB92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB92.Location = New System.Drawing.Point(20, 80)
        Me.PB92.Name = "PB92"
        Me.PB92.Size = New System.Drawing.Size(10, 10)
        Me.PB92.TabIndex = 104
        Me.PB92.TabStop = False
        '
        'PB91
        '
        Me.PB91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB91.Location = New System.Drawing.Point(20, 80)
        Me.PB91.Name = "PB91"
        Me.PB91.Size = New System.Drawing.Size(10, 10)
        Me.PB91.TabIndex = 103
        Me.PB91.TabStop = False
        '
        'PB90
        '
        Me.PB90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB90.Location = New System.Drawing.Point(20, 80)
        Me.PB90.Name = "PB90"
        Me.PB90.Size = New System.Drawing.Size(10, 10)
        Me.PB90.TabIndex = 102
        Me.PB90.TabStop = False
        '
        'PB89
        '
        Me.PB89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB89.Location = New System.Drawing.Point(20, 80)
        Me.PB89.Name = "PB89"
        Me.PB89.Size = New System.Drawing.Size(10, 10)
        Me.PB89.TabIndex = 101
        Me.PB89.TabStop = False
        '
        'PB88
        '
        Me.PB88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB88.Location = New System.Drawing.Point(20, 80)
        Me.PB88.Name = "PB88"
        Me.PB88.Size = New System.Drawing.Size(10, 10)
        Me.PB88.TabIndex = 100
        Me.PB88.TabStop = False
        '
        'PB87
        '
        Me.PB87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB87.Location = New System.Drawing.Point(20, 80)
        Me.PB87.Name = "PB87"
        Me.PB87.Size = New System.Drawing.Size(10, 10)
        Me.PB87.TabIndex = 99
        Me.PB87.TabStop = False
        '
        'PB86
        '
        Me.PB86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB86.Location = New System.Drawing.Point(20, 80)
        Me.PB86.Name = "PB86"
        Me.PB86.Size = New System.Drawing.Size(10, 10)
        Me.PB86.TabIndex = 98
        Me.PB86.TabStop = False
        '
        'PB85
        '
        Me.PB85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB85.Location = New System.Drawing.Point(20, 80)
        Me.PB85.Name = "PB85"
        Me.PB85.Size = New System.Drawing.Size(10, 10)
        Me.PB85.TabIndex = 97
        Me.PB85.TabStop = False
        '
        'PB84
        '
        Me.PB84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB84.Location = New System.Drawing.Point(20, 80)
        Me.PB84.Name = "PB84"
        Me.PB84.Size = New System.Drawing.Size(10, 10)
        Me.PB84.TabIndex = 96
        Me.PB84.TabStop = False
        '
        'PB83
        '
        Me.PB83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB83.Location = New System.Drawing.Point(20, 80)
        Me.PB83.Name = "PB83"
        Me.PB83.Size = New System.Drawing.Size(10, 10)
        Me.PB83.TabIndex = 95
        Me.PB83.TabStop = False
        '
        'PB82
        '
        Me.PB82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB82.Location = New System.Drawing.Point(20, 80)
        Me.PB82.Name = "PB82"
        Me.PB82.Size = New System.Drawing.Size(10, 10)
        Me.PB82.TabIndex = 94
        Me.PB82.TabStop = False
        '
        'PB81
        '
        Me.PB81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB81.Location = New System.Drawing.Point(20, 80)
        Me.PB81.Name = "PB81"
        Me.PB81.Size = New System.Drawing.Size(10, 10)
        Me.PB81.TabIndex = 93
        Me.PB81.TabStop = False
        '
        'PB80
        '
        Me.PB80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB80.Location = New System.Drawing.Point(20, 80)
        Me.PB80.Name = "PB80"
        Me.PB80.Size = New System.Drawing.Size(10, 10)
        Me.PB80.TabIndex = 92
        Me.PB80.TabStop = False
        '
        'PB79
        '
        Me.PB79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB79.Location = New System.Drawing.Point(20, 80)
        Me.PB79.Name = "PB79"
        Me.PB79.Size = New System.Drawing.Size(10, 10)
        Me.PB79.TabIndex = 91
        Me.PB79.TabStop = False
        '
        'PB78
        '
        Me.PB78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB78.Location = New System.Drawing.Point(20, 80)
        Me.PB78.Name = "PB78"
        Me.PB78.Size = New System.Drawing.Size(10, 10)
        Me.PB78.TabIndex = 86
        Me.PB78.TabStop = False
        '
        'PB77
        '
        Me.PB77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB77.Location = New System.Drawing.Point(20, 80)
        Me.PB77.Name = "PB77"
        Me.PB77.Size = New System.Drawing.Size(10, 10)
        Me.PB77.TabIndex = 85
        Me.PB77.TabStop = False
        '
        'PB76
        '
        Me.PB76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB76.Location = New System.Drawing.Point(20, 80)
        Me.PB76.Name = "PB76"
        Me.PB76.Size = New System.Drawing.Size(10, 10)
        Me.PB76.TabIndex = 84
        Me.PB76.TabStop = False
        '
        'PB75
        '
        Me.PB75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB75.Location = New System.Drawing.Point(20, 80)
        Me.PB75.Name = "PB75"
        Me.PB75.Size = New System.Drawing.Size(10, 10)
        Me.PB75.TabIndex = 83
        Me.PB75.TabStop = False
        '
        'PB74
        '
        Me.PB74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB74.Location = New System.Drawing.Point(20, 80)
        Me.PB74.Name = "PB74"
        Me.PB74.Size = New System.Drawing.Size(10, 10)
        Me.PB74.TabIndex = 82
        Me.PB74.TabStop = False
        '
        'PB73
        '
        Me.PB73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB73.Location = New System.Drawing.Point(20, 80)
        Me.PB73.Name = "PB73"
        Me.PB73.Size = New System.Drawing.Size(10, 10)
        Me.PB73.TabIndex = 81
        Me.PB73.TabStop = False
        '
        'PB72
        '
        Me.PB72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB72.Location = New System.Drawing.Point(20, 80)
        Me.PB72.Name = "PB72"
        Me.PB72.Size = New System.Drawing.Size(10, 10)
        Me.PB72.TabIndex = 80
        Me.PB72.TabStop = False
        '
        'PB71
        '
        Me.PB71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB71.Location = New System.Drawing.Point(20, 80)
        Me.PB71.Name = "PB71"
        Me.PB71.Size = New System.Drawing.Size(10, 10)
        Me.PB71.TabIndex = 79
        Me.PB71.TabStop = False
        '
        'PB70
        '
        Me.PB70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB70.Location = New System.Drawing.Point(20, 80)
        Me.PB70.Name = "PB70"
        Me.PB70.Size = New System.Drawing.Size(10, 10)
        Me.PB70.TabIndex = 78
        Me.PB70.TabStop = False
        '
        'PB69
        '
        Me.PB69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB69.Location = New System.Drawing.Point(20, 80)
        Me.PB69.Name = "PB69"
        Me.PB69.Size = New System.Drawing.Size(10, 10)
        Me.PB69.TabIndex = 77
        Me.PB69.TabStop = False
        '
        'PB68
        '
        Me.PB68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB68.Location = New System.Drawing.Point(20, 80)
        Me.PB68.Name = "PB68"
        Me.PB68.Size = New System.Drawing.Size(10, 10)
        Me.PB68.TabIndex = 76
        Me.PB68.TabStop = False
        '
        'PB67
        '
        Me.PB67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB67.Location = New System.Drawing.Point(20, 80)
        Me.PB67.Name = "PB67"
        Me.PB67.Size = New System.Drawing.Size(10, 10)
        Me.PB67.TabIndex = 75
        Me.PB67.TabStop = False
        '
        'PB66
        '
        Me.PB66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB66.Location = New System.Drawing.Point(20, 80)
        Me.PB66.Name = "PB66"
        Me.PB66.Size = New System.Drawing.Size(10, 10)
        Me.PB66.TabIndex = 74
        Me.PB66.TabStop = False
        '
        'PB65
        '
        Me.PB65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB65.Location = New System.Drawing.Point(20, 80)
        Me.PB65.Name = "PB65"
        Me.PB65.Size = New System.Drawing.Size(10, 10)
        Me.PB65.TabIndex = 73
        Me.PB65.TabStop = False
        '
        'PB64
        '
        Me.PB64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB64.Location = New System.Drawing.Point(20, 80)
        Me.PB64.Name = "PB64"
        Me.PB64.Size = New System.Drawing.Size(10, 10)
        Me.PB64.TabIndex = 72
        Me.PB64.TabStop = False
        '
        'PB63
        '
        Me.PB63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB63.Location = New System.Drawing.Point(20, 80)
        Me.PB63.Name = "PB63"
        Me.PB63.Size = New System.Drawing.Size(10, 10)
        Me.PB63.TabIndex = 71
        Me.PB63.TabStop = False
        '
        'PB62
        '
        Me.PB62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB62.Location = New System.Drawing.Point(20, 80)
        Me.PB62.Name = "PB62"
        Me.PB62.Size = New System.Drawing.Size(10, 10)
        Me.PB62.TabIndex = 70
        Me.PB62.TabStop = False
        '
        'PB61
        '
        Me.PB61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB61.Location = New System.Drawing.Point(20, 80)
        Me.PB61.Name = "PB61"
        Me.PB61.Size = New System.Drawing.Size(10, 10)
        Me.PB61.TabIndex = 69
        Me.PB61.TabStop = False
        '
        'PB60
        '
        Me.PB60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB60.Location = New System.Drawing.Point(20, 80)
        Me.PB60.Name = "PB60"
        Me.PB60.Size = New System.Drawing.Size(10, 10)
        Me.PB60.TabIndex = 65
        Me.PB60.TabStop = False
        '
        'PB59
        '
        Me.PB59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB59.Location = New System.Drawing.Point(20, 80)
        Me.PB59.Name = "PB59"
        Me.PB59.Size = New System.Drawing.Size(10, 10)
        Me.PB59.TabIndex = 64
        Me.PB59.TabStop = False
        '
        'PB58
        '
        Me.PB58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB58.Location = New System.Drawing.Point(20, 80)
        Me.PB58.Name = "PB58"
        Me.PB58.Size = New System.Drawing.Size(10, 10)
        Me.PB58.TabIndex = 63
        Me.PB58.TabStop = False
        '
        'PB57
        '
        Me.PB57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB57.Location = New System.Drawing.Point(20, 80)
        Me.PB57.Name = "PB57"
        Me.PB57.Size = New System.Drawing.Size(10, 10)
        Me.PB57.TabIndex = 62
        Me.PB57.TabStop = False
        '
        'PB56
        '
        Me.PB56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB56.Location = New System.Drawing.Point(20, 80)
        Me.PB56.Name = "PB56"
        Me.PB56.Size = New System.Drawing.Size(10, 10)
        Me.PB56.TabIndex = 61
        Me.PB56.TabStop = False
        '
        'PB55
        '
        Me.PB55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB55.Location = New System.Drawing.Point(20, 80)
        Me.PB55.Name = "PB55"
        Me.PB55.Size = New System.Drawing.Size(10, 10)
        Me.PB55.TabIndex = 60
        Me.PB55.TabStop = False
        '
        'PB54
        '
        Me.PB54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB54.Location = New System.Drawing.Point(20, 80)
        Me.PB54.Name = "PB54"
        Me.PB54.Size = New System.Drawing.Size(10, 10)
        Me.PB54.TabIndex = 59
        Me.PB54.TabStop = False
        '
        'PB53
        '
        Me.PB53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB53.Location = New System.Drawing.Point(20, 80)
        Me.PB53.Name = "PB53"
        Me.PB53.Size = New System.Drawing.Size(10, 10)
        Me.PB53.TabIndex = 58
        Me.PB53.TabStop = False
        '
        'PB52
        '
        Me.PB52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB52.Location = New System.Drawing.Point(20, 80)
        Me.PB52.Name = "PB52"
        Me.PB52.Size = New System.Drawing.Size(10, 10)
        Me.PB52.TabIndex = 57
        Me.PB52.TabStop = False
        '
        'PB51
        '
        Me.PB51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB51.Location = New System.Drawing.Point(20, 80)
        Me.PB51.Name = "PB51"
        Me.PB51.Size = New System.Drawing.Size(10, 10)
        Me.PB51.TabIndex = 56
        Me.PB51.TabStop = False
        '
        'PB50
        '
        Me.PB50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB50.Location = New System.Drawing.Point(20, 80)
        Me.PB50.Name = "PB50"
        Me.PB50.Size = New System.Drawing.Size(10, 10)
        Me.PB50.TabIndex = 55
        Me.PB50.TabStop = False
        '
        'PB49
        '
        Me.PB49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB49.Location = New System.Drawing.Point(20, 80)
        Me.PB49.Name = "PB49"
        Me.PB49.Size = New System.Drawing.Size(10, 10)
        Me.PB49.TabIndex = 54
        Me.PB49.TabStop = False
        '
        'PB48
        '
        Me.PB48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB48.Location = New System.Drawing.Point(20, 80)
        Me.PB48.Name = "PB48"
        Me.PB48.Size = New System.Drawing.Size(10, 10)
        Me.PB48.TabIndex = 53
        Me.PB48.TabStop = False
        '
        'PB47
        '
        Me.PB47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB47.Location = New System.Drawing.Point(20, 80)
        Me.PB47.Name = "PB47"
        Me.PB47.Size = New System.Drawing.Size(10, 10)
        Me.PB47.TabIndex = 52
        Me.PB47.TabStop = False
        '
        'PB46
        '
        Me.PB46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB46.Location = New System.Drawing.Point(20, 80)
        Me.PB46.Name = "PB46"
        Me.PB46.Size = New System.Drawing.Size(10, 10)
        Me.PB46.TabIndex = 51
        Me.PB46.TabStop = False
        '
        'PB45
        '
        Me.PB45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB45.Location = New System.Drawing.Point(20, 80)
        Me.PB45.Name = "PB45"
        Me.PB45.Size = New System.Drawing.Size(10, 10)
        Me.PB45.TabIndex = 50
        Me.PB45.TabStop = False
        '
        'PB44
        '
        Me.PB44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB44.Location = New System.Drawing.Point(20, 80)
        Me.PB44.Name = "PB44"
        Me.PB44.Size = New System.Drawing.Size(10, 10)
        Me.PB44.TabIndex = 49
        Me.PB44.TabStop = False
        '
        'PB43
        '
        Me.PB43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB43.Location = New System.Drawing.Point(20, 80)
        Me.PB43.Name = "PB43"
        Me.PB43.Size = New System.Drawing.Size(10, 10)
        Me.PB43.TabIndex = 48
        Me.PB43.TabStop = False
        '
        'PB42
        '
        Me.PB42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB42.Location = New System.Drawing.Point(20, 80)
        Me.PB42.Name = "PB42"
        Me.PB42.Size = New System.Drawing.Size(10, 10)
        Me.PB42.TabIndex = 47
        Me.PB42.TabStop = False
        '
        'PB41
        '
        Me.PB41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB41.Location = New System.Drawing.Point(20, 80)
        Me.PB41.Name = "PB41"
        Me.PB41.Size = New System.Drawing.Size(10, 10)
        Me.PB41.TabIndex = 44
        Me.PB41.TabStop = False
        '
        'PB40
        '
        Me.PB40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB40.Location = New System.Drawing.Point(20, 80)
        Me.PB40.Name = "PB40"
        Me.PB40.Size = New System.Drawing.Size(10, 10)
        Me.PB40.TabIndex = 43
        Me.PB40.TabStop = False
        '
        'PB39
        '
        Me.PB39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB39.Location = New System.Drawing.Point(20, 80)
        Me.PB39.Name = "PB39"
        Me.PB39.Size = New System.Drawing.Size(10, 10)
        Me.PB39.TabIndex = 42
        Me.PB39.TabStop = False
        '
        'PB38
        '
        Me.PB38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB38.Location = New System.Drawing.Point(20, 80)
        Me.PB38.Name = "PB38"
        Me.PB38.Size = New System.Drawing.Size(10, 10)
        Me.PB38.TabIndex = 41
        Me.PB38.TabStop = False
        '
        'PB37
        '
        Me.PB37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB37.Location = New System.Drawing.Point(20, 80)
        Me.PB37.Name = "PB37"
        Me.PB37.Size = New System.Drawing.Size(10, 10)
        Me.PB37.TabIndex = 40
        Me.PB37.TabStop = False
        '
        'PB36
        '
        Me.PB36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB36.Location = New System.Drawing.Point(20, 80)
        Me.PB36.Name = "PB36"
        Me.PB36.Size = New System.Drawing.Size(10, 10)
        Me.PB36.TabIndex = 39
        Me.PB36.TabStop = False
        '
        'PB35
        '
        Me.PB35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB35.Location = New System.Drawing.Point(20, 80)
        Me.PB35.Name = "PB35"
        Me.PB35.Size = New System.Drawing.Size(10, 10)
        Me.PB35.TabIndex = 38
        Me.PB35.TabStop = False
        '
        'PB34
        '
        Me.PB34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB34.Location = New System.Drawing.Point(20, 80)
        Me.PB34.Name = "PB34"
        Me.PB34.Size = New System.Drawing.Size(10, 10)
        Me.PB34.TabIndex = 37
        Me.PB34.TabStop = False
        '
        'PB33
        '
        Me.PB33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB33.Location = New System.Drawing.Point(20, 80)
        Me.PB33.Name = "PB33"
        Me.PB33.Size = New System.Drawing.Size(10, 10)
        Me.PB33.TabIndex = 36
        Me.PB33.TabStop = False
        '
        'PB32
        '
        Me.PB32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB32.Location = New System.Drawing.Point(20, 80)
        Me.PB32.Name = "PB32"
        Me.PB32.Size = New System.Drawing.Size(10, 10)
        Me.PB32.TabIndex = 35
        Me.PB32.TabStop = False
        '
        'PB31
        '
        Me.PB31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB31.Location = New System.Drawing.Point(20, 80)
        Me.PB31.Name = "PB31"
        Me.PB31.Size = New System.Drawing.Size(10, 10)
        Me.PB31.TabIndex = 34
        Me.PB31.TabStop = False
        '
        'PB30
        '
        Me.PB30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB30.Location = New System.Drawing.Point(20, 80)
        Me.PB30.Name = "PB30"
        Me.PB30.Size = New System.Drawing.Size(10, 10)
        Me.PB30.TabIndex = 33
        Me.PB30.TabStop = False
        '
        'PB29
        '
        Me.PB29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB29.Location = New System.Drawing.Point(20, 80)
        Me.PB29.Name = "PB29"
        Me.PB29.Size = New System.Drawing.Size(10, 10)
        Me.PB29.TabIndex = Larghezza
        Me.PB29.TabStop = False
        '
        'PB28
        '
        Me.PB28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB28.Location = New System.Drawing.Point(20, 80)
        Me.PB28.Name = "PB28"
        Me.PB28.Size = New System.Drawing.Size(10, 10)
        Me.PB28.TabIndex = 31
        Me.PB28.TabStop = False
        '
        'PB27
        '
        Me.PB27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB27.Location = New System.Drawing.Point(20, 80)
        Me.PB27.Name = "PB27"
        Me.PB27.Size = New System.Drawing.Size(10, 10)
        Me.PB27.TabIndex = 30
        Me.PB27.TabStop = False
        '
        'PB26
        '
        Me.PB26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB26.Location = New System.Drawing.Point(20, 80)
        Me.PB26.Name = "PB26"
        Me.PB26.Size = New System.Drawing.Size(10, 10)
        Me.PB26.TabIndex = 29
        Me.PB26.TabStop = False
        '
        'PB25
        '
        Me.PB25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB25.Location = New System.Drawing.Point(20, 80)
        Me.PB25.Name = "PB25"
        Me.PB25.Size = New System.Drawing.Size(10, 10)
        Me.PB25.TabIndex = 28
        Me.PB25.TabStop = False
        '
        'PB24
        '
        Me.PB24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB24.Location = New System.Drawing.Point(20, 80)
        Me.PB24.Name = "PB24"
        Me.PB24.Size = New System.Drawing.Size(10, 10)
        Me.PB24.TabIndex = 27
        Me.PB24.TabStop = False
        '
        'PB23
        '
        Me.PB23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB23.Location = New System.Drawing.Point(20, 80)
        Me.PB23.Name = "PB23"
        Me.PB23.Size = New System.Drawing.Size(10, 10)
        Me.PB23.TabIndex = 26
        Me.PB23.TabStop = False
        '
        'PB22
        '
        Me.PB22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB22.Location = New System.Drawing.Point(20, 80)
        Me.PB22.Name = "PB22"
        Me.PB22.Size = New System.Drawing.Size(10, 10)
        Me.PB22.TabIndex = 25
        Me.PB22.TabStop = False
        '
        'PB21
        '
        Me.PB21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB21.Location = New System.Drawing.Point(20, 80)
        Me.PB21.Name = "PB21"
        Me.PB21.Size = New System.Drawing.Size(10, 10)
        Me.PB21.TabIndex = 23
        Me.PB21.TabStop = False
        '
        'PB20
        '
        Me.PB20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB20.Location = New System.Drawing.Point(20, 80)
        Me.PB20.Name = "PB20"
        Me.PB20.Size = New System.Drawing.Size(10, 10)
        Me.PB20.TabIndex = Altezza
        Me.PB20.TabStop = False
        '
        'PB19
        '
        Me.PB19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB19.Location = New System.Drawing.Point(20, 80)
        Me.PB19.Name = "PB19"
        Me.PB19.Size = New System.Drawing.Size(10, 10)
        Me.PB19.TabIndex = 21
        Me.PB19.TabStop = False
        '
        'PB18
        '
        Me.PB18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB18.Location = New System.Drawing.Point(20, 80)
        Me.PB18.Name = "PB18"
        Me.PB18.Size = New System.Drawing.Size(10, 10)
        Me.PB18.TabIndex = 20
        Me.PB18.TabStop = False
        '
        'PB17
        '
        Me.PB17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB17.Location = New System.Drawing.Point(20, 80)
        Me.PB17.Name = "PB17"
        Me.PB17.Size = New System.Drawing.Size(10, 10)
        Me.PB17.TabIndex = 19
        Me.PB17.TabStop = False
        '
        'PB16
        '
        Me.PB16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB16.Location = New System.Drawing.Point(20, 80)
        Me.PB16.Name = "PB16"
        Me.PB16.Size = New System.Drawing.Size(10, 10)
        Me.PB16.TabIndex = 18
        Me.PB16.TabStop = False
        '
        'PB15
        '
        Me.PB15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB15.Location = New System.Drawing.Point(20, 80)
        Me.PB15.Name = "PB15"
        Me.PB15.Size = New System.Drawing.Size(10, 10)
        Me.PB15.TabIndex = 17
        Me.PB15.TabStop = False
        '
        'PB14
        '
        Me.PB14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB14.Location = New System.Drawing.Point(20, 80)
        Me.PB14.Name = "PB14"
        Me.PB14.Size = New System.Drawing.Size(10, 10)
        Me.PB14.TabIndex = 16
        Me.PB14.TabStop = False
        '
        'PB13
        '
        Me.PB13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB13.Location = New System.Drawing.Point(20, 80)
        Me.PB13.Name = "PB13"
        Me.PB13.Size = New System.Drawing.Size(10, 10)
        Me.PB13.TabIndex = 15
        Me.PB13.TabStop = False
        '
        'PB12
        '
        Me.PB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB12.Location = New System.Drawing.Point(20, 80)
        Me.PB12.Name = "PB12"
        Me.PB12.Size = New System.Drawing.Size(10, 10)
        Me.PB12.TabIndex = 14
        Me.PB12.TabStop = False
        '
        'PB11
        '
        Me.PB11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB11.Location = New System.Drawing.Point(20, 80)
        Me.PB11.Name = "PB11"
        Me.PB11.Size = New System.Drawing.Size(10, 10)
        Me.PB11.TabIndex = 13
        Me.PB11.TabStop = False
        '
        'PB10
        '
        Me.PB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB10.Location = New System.Drawing.Point(20, 80)
        Me.PB10.Name = "PB10"
        Me.PB10.Size = New System.Drawing.Size(10, 10)
        Me.PB10.TabIndex = 12
        Me.PB10.TabStop = False
        '
        'PB9
        '
        Me.PB9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB9.Location = New System.Drawing.Point(20, 80)
        Me.PB9.Name = "PB9"
        Me.PB9.Size = New System.Drawing.Size(10, 10)
        Me.PB9.TabIndex = 11
        Me.PB9.TabStop = False
        '
        'PB8
        '
        Me.PB8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB8.Location = New System.Drawing.Point(20, 80)
        Me.PB8.Name = "PB8"
        Me.PB8.Size = New System.Drawing.Size(10, 10)
        Me.PB8.TabIndex = 10
        Me.PB8.TabStop = False
        '
        'PB7
        '
        Me.PB7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB7.Location = New System.Drawing.Point(20, 80)
        Me.PB7.Name = "PB7"
        Me.PB7.Size = New System.Drawing.Size(10, 10)
        Me.PB7.TabIndex = 9
        Me.PB7.TabStop = False
        '
        'PB6
        '
        Me.PB6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB6.Location = New System.Drawing.Point(20, 80)
        Me.PB6.Name = "PB6"
        Me.PB6.Size = New System.Drawing.Size(10, 10)
        Me.PB6.TabIndex = 8
        Me.PB6.TabStop = False
        '
        'PB5
        '
        Me.PB5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB5.Location = New System.Drawing.Point(20, 80)
        Me.PB5.Name = "PB5"
        Me.PB5.Size = New System.Drawing.Size(10, 10)
        Me.PB5.TabIndex = 7
        Me.PB5.TabStop = False
        '
        'PB4
        '
        Me.PB4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB4.Location = New System.Drawing.Point(20, 80)
        Me.PB4.Name = "PB4"
        Me.PB4.Size = New System.Drawing.Size(10, 10)
        Me.PB4.TabIndex = 6
        Me.PB4.TabStop = False
        '
        'PB3
        '
        Me.PB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB3.Location = New System.Drawing.Point(20, 80)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(10, 10)
        Me.PB3.TabIndex = 5
        Me.PB3.TabStop = False
        '
        'PB2
        '
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Location = New System.Drawing.Point(20, 80)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(10, 10)
        Me.PB2.TabIndex = 4
        Me.PB2.TabStop = False
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Location = New System.Drawing.Point(20, 80)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(10, 10)
        Me.PB1.TabIndex = 3
        Me.PB1.TabStop = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(943, 486)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(56, 48)
        Me.ButtonOK.TabIndex = 291
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'frm4MixColors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PanelColori)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CBComponenteSpeculare)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frm4MixColors"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Four pigment mixture"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.txtIndiceRifrazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.PanelColori.ResumeLayout(False)
        Me.PanelColori.PerformLayout()
        CType(Me.PB231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
