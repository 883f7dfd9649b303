<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMAIN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMAIN))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnLOGGING = New System.Windows.Forms.Button()
        Me.btnSETUP = New System.Windows.Forms.Button()
        Me.btnCONNECT = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.lblGAS = New System.Windows.Forms.Label()
        Me.lblOXYGEN = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lblOXYUNIT = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCELLTEMP = New System.Windows.Forms.Label()
        Me.lblPCBTEMP = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblCOMPINPUT = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblEXTSENVALUE = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblCELL_T_UNITS = New System.Windows.Forms.Label()
        Me.lblPCB_T_UNITS = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblEXTSENSORTYPE = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LED_COMMS_OFF = New System.Windows.Forms.PictureBox()
        Me.LED_COMMS_ON = New System.Windows.Forms.PictureBox()
        Me.LED_LOALARM_OFF = New System.Windows.Forms.PictureBox()
        Me.LED_LOALARM_ON = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.tmrLEDS = New System.Windows.Forms.Timer(Me.components)
        Me.tmrGETDATA = New System.Windows.Forms.Timer(Me.components)
        Me.panelCHART = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Chart = New AxiStripChartXControl.AxiStripChartX()
        Me.popupMenuCHART = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOPTIONS = New System.Windows.Forms.Button()
        Me.btnZOOM = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.btnSIZEY = New System.Windows.Forms.Button()
        Me.btnSIZEX = New System.Windows.Forms.Button()
        Me.btnSCROLLY = New System.Windows.Forms.Button()
        Me.btnSCROLLX = New System.Windows.Forms.Button()
        Me.btnPLOT = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tmrSECOND = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblUPDATERATE = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLOGGING_INFO = New System.Windows.Forms.TextBox()
        Me.tmrRX_LED = New System.Windows.Forms.Timer(Me.components)
        Me.btnABOUT = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LED_HIALARM_ON = New System.Windows.Forms.PictureBox()
        Me.LED_HIALARM_OFF = New System.Windows.Forms.PictureBox()
        Me.LED_ERRORS_ON = New System.Windows.Forms.PictureBox()
        Me.LED_ERRORS_OFF = New System.Windows.Forms.PictureBox()
        Me.lblERRLINK = New System.Windows.Forms.Label()
        Me.picHEATER = New System.Windows.Forms.PictureBox()
        Me.tmrFLASH_HEATING = New System.Windows.Forms.Timer(Me.components)
        Me.lblEXTSENSORUNIT = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblBACKGAS = New System.Windows.Forms.Label()
        Me.lblAL1 = New System.Windows.Forms.Label()
        Me.lblAL2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_COMMS_OFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_COMMS_ON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_LOALARM_OFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_LOALARM_ON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelCHART.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupMenuCHART.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_HIALARM_ON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_HIALARM_OFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_ERRORS_ON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED_ERRORS_OFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHEATER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(910, 87)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnLOGGING
        '
        Me.btnLOGGING.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnLOGGING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLOGGING.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnLOGGING.FlatAppearance.BorderSize = 0
        Me.btnLOGGING.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnLOGGING.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLOGGING.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLOGGING.ForeColor = System.Drawing.Color.White
        Me.btnLOGGING.Location = New System.Drawing.Point(0, 81)
        Me.btnLOGGING.Name = "btnLOGGING"
        Me.btnLOGGING.Size = New System.Drawing.Size(160, 30)
        Me.btnLOGGING.TabIndex = 114
        Me.btnLOGGING.Text = "Data Logging"
        Me.btnLOGGING.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnLOGGING.UseVisualStyleBackColor = False
        '
        'btnSETUP
        '
        Me.btnSETUP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSETUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSETUP.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSETUP.FlatAppearance.BorderSize = 0
        Me.btnSETUP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSETUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSETUP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSETUP.ForeColor = System.Drawing.Color.White
        Me.btnSETUP.Location = New System.Drawing.Point(161, 81)
        Me.btnSETUP.Name = "btnSETUP"
        Me.btnSETUP.Size = New System.Drawing.Size(213, 30)
        Me.btnSETUP.TabIndex = 115
        Me.btnSETUP.Text = "Parameters / Field calibration"
        Me.btnSETUP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnSETUP.UseVisualStyleBackColor = False
        '
        'btnCONNECT
        '
        Me.btnCONNECT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnCONNECT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONNECT.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCONNECT.FlatAppearance.BorderSize = 0
        Me.btnCONNECT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnCONNECT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONNECT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONNECT.ForeColor = System.Drawing.Color.White
        Me.btnCONNECT.Location = New System.Drawing.Point(375, 81)
        Me.btnCONNECT.Name = "btnCONNECT"
        Me.btnCONNECT.Size = New System.Drawing.Size(133, 30)
        Me.btnCONNECT.TabIndex = 116
        Me.btnCONNECT.Text = "Connect"
        Me.btnCONNECT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnCONNECT.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnHELP.FlatAppearance.BorderSize = 0
        Me.btnHELP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHELP.ForeColor = System.Drawing.Color.White
        Me.btnHELP.Location = New System.Drawing.Point(643, 81)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(133, 30)
        Me.btnHELP.TabIndex = 118
        Me.btnHELP.Text = "Help"
        Me.btnHELP.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'btnQUIT
        '
        Me.btnQUIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnQUIT.FlatAppearance.BorderSize = 0
        Me.btnQUIT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.White
        Me.btnQUIT.Location = New System.Drawing.Point(777, 81)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(133, 30)
        Me.btnQUIT.TabIndex = 119
        Me.btnQUIT.Text = "Quit"
        Me.btnQUIT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'lblGAS
        '
        Me.lblGAS.AutoSize = True
        Me.lblGAS.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGAS.ForeColor = System.Drawing.Color.Black
        Me.lblGAS.Location = New System.Drawing.Point(10, 122)
        Me.lblGAS.Name = "lblGAS"
        Me.lblGAS.Size = New System.Drawing.Size(45, 67)
        Me.lblGAS.TabIndex = 126
        Me.lblGAS.Text = "?"
        Me.lblGAS.UseCompatibleTextRendering = True
        '
        'lblOXYGEN
        '
        Me.lblOXYGEN.AutoSize = True
        Me.lblOXYGEN.Font = New System.Drawing.Font("Arial", 44.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOXYGEN.ForeColor = System.Drawing.Color.DimGray
        Me.lblOXYGEN.Location = New System.Drawing.Point(6, 208)
        Me.lblOXYGEN.Name = "lblOXYGEN"
        Me.lblOXYGEN.Size = New System.Drawing.Size(138, 77)
        Me.lblOXYGEN.TabIndex = 142
        Me.lblOXYGEN.Text = "----.-"
        Me.lblOXYGEN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOXYGEN.UseCompatibleTextRendering = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(638, 145)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 196)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 149
        Me.PictureBox4.TabStop = False
        '
        'lblOXYUNIT
        '
        Me.lblOXYUNIT.AutoSize = True
        Me.lblOXYUNIT.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblOXYUNIT.ForeColor = System.Drawing.Color.Black
        Me.lblOXYUNIT.Location = New System.Drawing.Point(206, 245)
        Me.lblOXYUNIT.Name = "lblOXYUNIT"
        Me.lblOXYUNIT.Size = New System.Drawing.Size(33, 31)
        Me.lblOXYUNIT.TabIndex = 151
        Me.lblOXYUNIT.Text = "%"
        Me.lblOXYUNIT.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(272, 147)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 18)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "Cell temp"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'lblCELLTEMP
        '
        Me.lblCELLTEMP.AutoSize = True
        Me.lblCELLTEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCELLTEMP.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCELLTEMP.ForeColor = System.Drawing.Color.DimGray
        Me.lblCELLTEMP.Location = New System.Drawing.Point(412, 131)
        Me.lblCELLTEMP.Name = "lblCELLTEMP"
        Me.lblCELLTEMP.Size = New System.Drawing.Size(54, 37)
        Me.lblCELLTEMP.TabIndex = 175
        Me.lblCELLTEMP.Text = "--.--"
        Me.lblCELLTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCELLTEMP.UseCompatibleTextRendering = True
        '
        'lblPCBTEMP
        '
        Me.lblPCBTEMP.AutoSize = True
        Me.lblPCBTEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPCBTEMP.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCBTEMP.ForeColor = System.Drawing.Color.DimGray
        Me.lblPCBTEMP.Location = New System.Drawing.Point(412, 173)
        Me.lblPCBTEMP.Name = "lblPCBTEMP"
        Me.lblPCBTEMP.Size = New System.Drawing.Size(37, 37)
        Me.lblPCBTEMP.TabIndex = 178
        Me.lblPCBTEMP.Text = "---"
        Me.lblPCBTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCBTEMP.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(272, 189)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 18)
        Me.Label24.TabIndex = 177
        Me.Label24.Text = "PCB temp"
        Me.Label24.UseCompatibleTextRendering = True
        '
        'lblCOMPINPUT
        '
        Me.lblCOMPINPUT.AutoSize = True
        Me.lblCOMPINPUT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCOMPINPUT.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOMPINPUT.ForeColor = System.Drawing.Color.DimGray
        Me.lblCOMPINPUT.Location = New System.Drawing.Point(412, 215)
        Me.lblCOMPINPUT.Name = "lblCOMPINPUT"
        Me.lblCOMPINPUT.Size = New System.Drawing.Size(54, 37)
        Me.lblCOMPINPUT.TabIndex = 184
        Me.lblCOMPINPUT.Text = "--.--"
        Me.lblCOMPINPUT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCOMPINPUT.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(272, 231)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(119, 18)
        Me.Label28.TabIndex = 183
        Me.Label28.Text = "Compensation input"
        Me.Label28.UseCompatibleTextRendering = True
        '
        'lblEXTSENVALUE
        '
        Me.lblEXTSENVALUE.AutoSize = True
        Me.lblEXTSENVALUE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEXTSENVALUE.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEXTSENVALUE.ForeColor = System.Drawing.Color.DimGray
        Me.lblEXTSENVALUE.Location = New System.Drawing.Point(412, 253)
        Me.lblEXTSENVALUE.Name = "lblEXTSENVALUE"
        Me.lblEXTSENVALUE.Size = New System.Drawing.Size(54, 37)
        Me.lblEXTSENVALUE.TabIndex = 187
        Me.lblEXTSENVALUE.Text = "--.--"
        Me.lblEXTSENVALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEXTSENVALUE.UseCompatibleTextRendering = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(272, 269)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(101, 18)
        Me.Label30.TabIndex = 186
        Me.Label30.Text = "Ext. sensor value"
        Me.Label30.UseCompatibleTextRendering = True
        '
        'lblCELL_T_UNITS
        '
        Me.lblCELL_T_UNITS.AutoSize = True
        Me.lblCELL_T_UNITS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCELL_T_UNITS.ForeColor = System.Drawing.Color.Black
        Me.lblCELL_T_UNITS.Location = New System.Drawing.Point(521, 147)
        Me.lblCELL_T_UNITS.Name = "lblCELL_T_UNITS"
        Me.lblCELL_T_UNITS.Size = New System.Drawing.Size(12, 18)
        Me.lblCELL_T_UNITS.TabIndex = 201
        Me.lblCELL_T_UNITS.Text = "C"
        Me.lblCELL_T_UNITS.UseCompatibleTextRendering = True
        '
        'lblPCB_T_UNITS
        '
        Me.lblPCB_T_UNITS.AutoSize = True
        Me.lblPCB_T_UNITS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblPCB_T_UNITS.ForeColor = System.Drawing.Color.Black
        Me.lblPCB_T_UNITS.Location = New System.Drawing.Point(521, 189)
        Me.lblPCB_T_UNITS.Name = "lblPCB_T_UNITS"
        Me.lblPCB_T_UNITS.Size = New System.Drawing.Size(12, 18)
        Me.lblPCB_T_UNITS.TabIndex = 204
        Me.lblPCB_T_UNITS.Text = "C"
        Me.lblPCB_T_UNITS.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(521, 231)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 18)
        Me.Label10.TabIndex = 206
        Me.Label10.Text = "%"
        Me.Label10.UseCompatibleTextRendering = True
        '
        'lblEXTSENSORTYPE
        '
        Me.lblEXTSENSORTYPE.AutoSize = True
        Me.lblEXTSENSORTYPE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEXTSENSORTYPE.ForeColor = System.Drawing.Color.Gray
        Me.lblEXTSENSORTYPE.Location = New System.Drawing.Point(272, 287)
        Me.lblEXTSENSORTYPE.Name = "lblEXTSENSORTYPE"
        Me.lblEXTSENSORTYPE.Size = New System.Drawing.Size(43, 18)
        Me.lblEXTSENSORTYPE.TabIndex = 207
        Me.lblEXTSENSORTYPE.Text = "(none)"
        Me.lblEXTSENSORTYPE.UseCompatibleTextRendering = True
        Me.lblEXTSENSORTYPE.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(653, 147)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 18)
        Me.Label12.TabIndex = 213
        Me.Label12.Text = "Communications"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(653, 189)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 18)
        Me.Label13.TabIndex = 215
        Me.Label13.Text = "Alarm 1"
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(653, 273)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 18)
        Me.Label14.TabIndex = 217
        Me.Label14.Text = "Warnings"
        Me.Label14.UseCompatibleTextRendering = True
        '
        'LED_COMMS_OFF
        '
        Me.LED_COMMS_OFF.Image = CType(resources.GetObject("LED_COMMS_OFF.Image"), System.Drawing.Image)
        Me.LED_COMMS_OFF.Location = New System.Drawing.Point(759, 133)
        Me.LED_COMMS_OFF.Name = "LED_COMMS_OFF"
        Me.LED_COMMS_OFF.Size = New System.Drawing.Size(41, 42)
        Me.LED_COMMS_OFF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_COMMS_OFF.TabIndex = 219
        Me.LED_COMMS_OFF.TabStop = False
        '
        'LED_COMMS_ON
        '
        Me.LED_COMMS_ON.Image = CType(resources.GetObject("LED_COMMS_ON.Image"), System.Drawing.Image)
        Me.LED_COMMS_ON.Location = New System.Drawing.Point(759, 133)
        Me.LED_COMMS_ON.Name = "LED_COMMS_ON"
        Me.LED_COMMS_ON.Size = New System.Drawing.Size(41, 42)
        Me.LED_COMMS_ON.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_COMMS_ON.TabIndex = 220
        Me.LED_COMMS_ON.TabStop = False
        '
        'LED_LOALARM_OFF
        '
        Me.LED_LOALARM_OFF.Image = CType(resources.GetObject("LED_LOALARM_OFF.Image"), System.Drawing.Image)
        Me.LED_LOALARM_OFF.Location = New System.Drawing.Point(759, 175)
        Me.LED_LOALARM_OFF.Name = "LED_LOALARM_OFF"
        Me.LED_LOALARM_OFF.Size = New System.Drawing.Size(41, 42)
        Me.LED_LOALARM_OFF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_LOALARM_OFF.TabIndex = 222
        Me.LED_LOALARM_OFF.TabStop = False
        '
        'LED_LOALARM_ON
        '
        Me.LED_LOALARM_ON.Image = CType(resources.GetObject("LED_LOALARM_ON.Image"), System.Drawing.Image)
        Me.LED_LOALARM_ON.Location = New System.Drawing.Point(759, 175)
        Me.LED_LOALARM_ON.Name = "LED_LOALARM_ON"
        Me.LED_LOALARM_ON.Size = New System.Drawing.Size(41, 42)
        Me.LED_LOALARM_ON.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_LOALARM_ON.TabIndex = 223
        Me.LED_LOALARM_ON.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(254, 145)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1, 196)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 224
        Me.PictureBox5.TabStop = False
        '
        'tmrLEDS
        '
        Me.tmrLEDS.Enabled = True
        Me.tmrLEDS.Interval = 500
        '
        'tmrGETDATA
        '
        Me.tmrGETDATA.Interval = 2000
        '
        'panelCHART
        '
        Me.panelCHART.Controls.Add(Me.Label18)
        Me.panelCHART.Controls.Add(Me.Label17)
        Me.panelCHART.Controls.Add(Me.PictureBox7)
        Me.panelCHART.Controls.Add(Me.Label16)
        Me.panelCHART.Controls.Add(Me.PictureBox6)
        Me.panelCHART.Controls.Add(Me.Chart)
        Me.panelCHART.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelCHART.Location = New System.Drawing.Point(0, 429)
        Me.panelCHART.Name = "panelCHART"
        Me.panelCHART.Size = New System.Drawing.Size(910, 285)
        Me.panelCHART.TabIndex = 228
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(812, 166)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.TabIndex = 258
        Me.Label18.Text = "(thresholds)"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(812, 146)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 257
        Me.Label17.Text = "Alarm 1"
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(795, 151)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 10)
        Me.PictureBox7.TabIndex = 256
        Me.PictureBox7.TabStop = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(812, 126)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 255
        Me.Label16.Text = "Alarm 2"
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(795, 131)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 10)
        Me.PictureBox6.TabIndex = 255
        Me.PictureBox6.TabStop = False
        '
        'Chart
        '
        Me.Chart.ContextMenuStrip = Me.popupMenuCHART
        Me.Chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart.Enabled = True
        Me.Chart.Location = New System.Drawing.Point(0, 0)
        Me.Chart.Name = "Chart"
        Me.Chart.OcxState = CType(resources.GetObject("Chart.OcxState"), AxiStripChartXControl.AxiStripChartX.State)
        Me.Chart.Size = New System.Drawing.Size(910, 285)
        Me.Chart.TabIndex = 228
        '
        'popupMenuCHART
        '
        Me.popupMenuCHART.BackColor = System.Drawing.Color.White
        Me.popupMenuCHART.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.popupMenuCHART.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popupMenuCHART.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.popupMenuCHART.Name = "popupMenuCHART"
        Me.popupMenuCHART.ShowImageMargin = False
        Me.popupMenuCHART.Size = New System.Drawing.Size(93, 26)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.OptionsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OptionsToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        Me.OptionsToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionsToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'btnOPTIONS
        '
        Me.btnOPTIONS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOPTIONS.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnOPTIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOPTIONS.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnOPTIONS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnOPTIONS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOPTIONS.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOPTIONS.ForeColor = System.Drawing.Color.DarkGray
        Me.btnOPTIONS.Location = New System.Drawing.Point(352, 389)
        Me.btnOPTIONS.Name = "btnOPTIONS"
        Me.btnOPTIONS.Size = New System.Drawing.Size(58, 30)
        Me.btnOPTIONS.TabIndex = 246
        Me.btnOPTIONS.Text = "OPTIONS"
        Me.btnOPTIONS.UseCompatibleTextRendering = True
        Me.btnOPTIONS.UseVisualStyleBackColor = False
        '
        'btnZOOM
        '
        Me.btnZOOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnZOOM.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnZOOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZOOM.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnZOOM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnZOOM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnZOOM.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZOOM.ForeColor = System.Drawing.Color.DarkGray
        Me.btnZOOM.Location = New System.Drawing.Point(295, 389)
        Me.btnZOOM.Name = "btnZOOM"
        Me.btnZOOM.Size = New System.Drawing.Size(58, 30)
        Me.btnZOOM.TabIndex = 245
        Me.btnZOOM.Text = "ZOOM BOX"
        Me.btnZOOM.UseCompatibleTextRendering = True
        Me.btnZOOM.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 357)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(910, 21)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 239
        Me.PictureBox3.TabStop = False
        '
        'btnSIZEY
        '
        Me.btnSIZEY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSIZEY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSIZEY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIZEY.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSIZEY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSIZEY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSIZEY.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIZEY.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSIZEY.Location = New System.Drawing.Point(238, 389)
        Me.btnSIZEY.Name = "btnSIZEY"
        Me.btnSIZEY.Size = New System.Drawing.Size(58, 30)
        Me.btnSIZEY.TabIndex = 244
        Me.btnSIZEY.Text = "SIZE-Y"
        Me.btnSIZEY.UseCompatibleTextRendering = True
        Me.btnSIZEY.UseVisualStyleBackColor = False
        '
        'btnSIZEX
        '
        Me.btnSIZEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSIZEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSIZEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIZEX.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSIZEX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSIZEX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSIZEX.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIZEX.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSIZEX.Location = New System.Drawing.Point(181, 389)
        Me.btnSIZEX.Name = "btnSIZEX"
        Me.btnSIZEX.Size = New System.Drawing.Size(58, 30)
        Me.btnSIZEX.TabIndex = 243
        Me.btnSIZEX.Text = "SIZE-X"
        Me.btnSIZEX.UseCompatibleTextRendering = True
        Me.btnSIZEX.UseVisualStyleBackColor = False
        '
        'btnSCROLLY
        '
        Me.btnSCROLLY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSCROLLY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSCROLLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSCROLLY.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSCROLLY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSCROLLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSCROLLY.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSCROLLY.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSCROLLY.Location = New System.Drawing.Point(124, 389)
        Me.btnSCROLLY.Name = "btnSCROLLY"
        Me.btnSCROLLY.Size = New System.Drawing.Size(58, 30)
        Me.btnSCROLLY.TabIndex = 242
        Me.btnSCROLLY.Text = "SCROLL-Y"
        Me.btnSCROLLY.UseCompatibleTextRendering = True
        Me.btnSCROLLY.UseVisualStyleBackColor = False
        '
        'btnSCROLLX
        '
        Me.btnSCROLLX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSCROLLX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSCROLLX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSCROLLX.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSCROLLX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSCROLLX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSCROLLX.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSCROLLX.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSCROLLX.Location = New System.Drawing.Point(67, 389)
        Me.btnSCROLLX.Name = "btnSCROLLX"
        Me.btnSCROLLX.Size = New System.Drawing.Size(58, 30)
        Me.btnSCROLLX.TabIndex = 241
        Me.btnSCROLLX.Text = "SCROLL-X"
        Me.btnSCROLLX.UseCompatibleTextRendering = True
        Me.btnSCROLLX.UseVisualStyleBackColor = False
        '
        'btnPLOT
        '
        Me.btnPLOT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnPLOT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnPLOT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPLOT.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnPLOT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnPLOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPLOT.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPLOT.ForeColor = System.Drawing.Color.White
        Me.btnPLOT.Location = New System.Drawing.Point(10, 389)
        Me.btnPLOT.Name = "btnPLOT"
        Me.btnPLOT.Size = New System.Drawing.Size(58, 30)
        Me.btnPLOT.TabIndex = 240
        Me.btnPLOT.Text = "PLOT"
        Me.btnPLOT.UseCompatibleTextRendering = True
        Me.btnPLOT.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox2.Location = New System.Drawing.Point(0, 378)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(910, 51)
        Me.PictureBox2.TabIndex = 238
        Me.PictureBox2.TabStop = False
        '
        'tmrSECOND
        '
        Me.tmrSECOND.Interval = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(424, 398)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 10)
        Me.Label2.TabIndex = 247
        Me.Label2.Text = "UPDATE RATE:"
        '
        'lblUPDATERATE
        '
        Me.lblUPDATERATE.AutoSize = True
        Me.lblUPDATERATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblUPDATERATE.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblUPDATERATE.ForeColor = System.Drawing.Color.LightGray
        Me.lblUPDATERATE.Location = New System.Drawing.Point(493, 398)
        Me.lblUPDATERATE.Name = "lblUPDATERATE"
        Me.lblUPDATERATE.Size = New System.Drawing.Size(50, 10)
        Me.lblUPDATERATE.TabIndex = 248
        Me.lblUPDATERATE.Text = "2 SECONDS"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(549, 398)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 10)
        Me.Label15.TabIndex = 249
        Me.Label15.Text = "(CLICK OPTIONS TO CHANGE)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(653, 311)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 18)
        Me.Label7.TabIndex = 251
        Me.Label7.Text = "Logging"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'txtLOGGING_INFO
        '
        Me.txtLOGGING_INFO.BackColor = System.Drawing.Color.White
        Me.txtLOGGING_INFO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLOGGING_INFO.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtLOGGING_INFO.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOGGING_INFO.ForeColor = System.Drawing.Color.Firebrick
        Me.txtLOGGING_INFO.Location = New System.Drawing.Point(764, 307)
        Me.txtLOGGING_INFO.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.txtLOGGING_INFO.Multiline = True
        Me.txtLOGGING_INFO.Name = "txtLOGGING_INFO"
        Me.txtLOGGING_INFO.ReadOnly = True
        Me.txtLOGGING_INFO.Size = New System.Drawing.Size(142, 40)
        Me.txtLOGGING_INFO.TabIndex = 252
        Me.txtLOGGING_INFO.Text = "NOT LOGGING"
        '
        'tmrRX_LED
        '
        Me.tmrRX_LED.Interval = 200
        '
        'btnABOUT
        '
        Me.btnABOUT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnABOUT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnABOUT.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnABOUT.FlatAppearance.BorderSize = 0
        Me.btnABOUT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnABOUT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABOUT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABOUT.ForeColor = System.Drawing.Color.White
        Me.btnABOUT.Location = New System.Drawing.Point(509, 81)
        Me.btnABOUT.Name = "btnABOUT"
        Me.btnABOUT.Size = New System.Drawing.Size(133, 30)
        Me.btnABOUT.TabIndex = 255
        Me.btnABOUT.Text = "About"
        Me.btnABOUT.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnABOUT.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkGray
        Me.Button1.Location = New System.Drawing.Point(701, 389)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 30)
        Me.Button1.TabIndex = 257
        Me.Button1.Text = "DEFAULTS"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(653, 231)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 18)
        Me.Label19.TabIndex = 258
        Me.Label19.Text = "Alarm 2"
        Me.Label19.UseCompatibleTextRendering = True
        '
        'LED_HIALARM_ON
        '
        Me.LED_HIALARM_ON.Image = CType(resources.GetObject("LED_HIALARM_ON.Image"), System.Drawing.Image)
        Me.LED_HIALARM_ON.Location = New System.Drawing.Point(759, 217)
        Me.LED_HIALARM_ON.Name = "LED_HIALARM_ON"
        Me.LED_HIALARM_ON.Size = New System.Drawing.Size(41, 42)
        Me.LED_HIALARM_ON.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_HIALARM_ON.TabIndex = 260
        Me.LED_HIALARM_ON.TabStop = False
        '
        'LED_HIALARM_OFF
        '
        Me.LED_HIALARM_OFF.Image = CType(resources.GetObject("LED_HIALARM_OFF.Image"), System.Drawing.Image)
        Me.LED_HIALARM_OFF.Location = New System.Drawing.Point(759, 217)
        Me.LED_HIALARM_OFF.Name = "LED_HIALARM_OFF"
        Me.LED_HIALARM_OFF.Size = New System.Drawing.Size(41, 42)
        Me.LED_HIALARM_OFF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_HIALARM_OFF.TabIndex = 259
        Me.LED_HIALARM_OFF.TabStop = False
        '
        'LED_ERRORS_ON
        '
        Me.LED_ERRORS_ON.Image = CType(resources.GetObject("LED_ERRORS_ON.Image"), System.Drawing.Image)
        Me.LED_ERRORS_ON.Location = New System.Drawing.Point(759, 259)
        Me.LED_ERRORS_ON.Name = "LED_ERRORS_ON"
        Me.LED_ERRORS_ON.Size = New System.Drawing.Size(41, 42)
        Me.LED_ERRORS_ON.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_ERRORS_ON.TabIndex = 262
        Me.LED_ERRORS_ON.TabStop = False
        '
        'LED_ERRORS_OFF
        '
        Me.LED_ERRORS_OFF.Image = CType(resources.GetObject("LED_ERRORS_OFF.Image"), System.Drawing.Image)
        Me.LED_ERRORS_OFF.Location = New System.Drawing.Point(759, 259)
        Me.LED_ERRORS_OFF.Name = "LED_ERRORS_OFF"
        Me.LED_ERRORS_OFF.Size = New System.Drawing.Size(41, 42)
        Me.LED_ERRORS_OFF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_ERRORS_OFF.TabIndex = 261
        Me.LED_ERRORS_OFF.TabStop = False
        '
        'lblERRLINK
        '
        Me.lblERRLINK.AutoSize = True
        Me.lblERRLINK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblERRLINK.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblERRLINK.ForeColor = System.Drawing.Color.Gray
        Me.lblERRLINK.Location = New System.Drawing.Point(717, 273)
        Me.lblERRLINK.Name = "lblERRLINK"
        Me.lblERRLINK.Size = New System.Drawing.Size(31, 18)
        Me.lblERRLINK.TabIndex = 263
        Me.lblERRLINK.Text = "view"
        Me.lblERRLINK.UseCompatibleTextRendering = True
        Me.lblERRLINK.Visible = False
        '
        'picHEATER
        '
        Me.picHEATER.Image = CType(resources.GetObject("picHEATER.Image"), System.Drawing.Image)
        Me.picHEATER.Location = New System.Drawing.Point(334, 128)
        Me.picHEATER.Name = "picHEATER"
        Me.picHEATER.Size = New System.Drawing.Size(26, 32)
        Me.picHEATER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHEATER.TabIndex = 264
        Me.picHEATER.TabStop = False
        '
        'tmrFLASH_HEATING
        '
        Me.tmrFLASH_HEATING.Enabled = True
        Me.tmrFLASH_HEATING.Interval = 500
        '
        'lblEXTSENSORUNIT
        '
        Me.lblEXTSENSORUNIT.AutoSize = True
        Me.lblEXTSENSORUNIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEXTSENSORUNIT.ForeColor = System.Drawing.Color.Black
        Me.lblEXTSENSORUNIT.Location = New System.Drawing.Point(521, 269)
        Me.lblEXTSENSORUNIT.Name = "lblEXTSENSORUNIT"
        Me.lblEXTSENSORUNIT.Size = New System.Drawing.Size(18, 18)
        Me.lblEXTSENSORUNIT.TabIndex = 267
        Me.lblEXTSENSORUNIT.Text = "%"
        Me.lblEXTSENSORUNIT.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(272, 311)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 18)
        Me.Label1.TabIndex = 268
        Me.Label1.Text = "Back gas"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lblBACKGAS
        '
        Me.lblBACKGAS.AutoSize = True
        Me.lblBACKGAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBACKGAS.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACKGAS.ForeColor = System.Drawing.Color.DimGray
        Me.lblBACKGAS.Location = New System.Drawing.Point(412, 295)
        Me.lblBACKGAS.Name = "lblBACKGAS"
        Me.lblBACKGAS.Size = New System.Drawing.Size(54, 37)
        Me.lblBACKGAS.TabIndex = 269
        Me.lblBACKGAS.Text = "--.--"
        Me.lblBACKGAS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBACKGAS.UseCompatibleTextRendering = True
        '
        'lblAL1
        '
        Me.lblAL1.AutoSize = True
        Me.lblAL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAL1.ForeColor = System.Drawing.Color.Black
        Me.lblAL1.Location = New System.Drawing.Point(806, 189)
        Me.lblAL1.Name = "lblAL1"
        Me.lblAL1.Size = New System.Drawing.Size(11, 18)
        Me.lblAL1.TabIndex = 270
        Me.lblAL1.Text = "?"
        Me.lblAL1.UseCompatibleTextRendering = True
        '
        'lblAL2
        '
        Me.lblAL2.AutoSize = True
        Me.lblAL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAL2.ForeColor = System.Drawing.Color.Black
        Me.lblAL2.Location = New System.Drawing.Point(806, 231)
        Me.lblAL2.Name = "lblAL2"
        Me.lblAL2.Size = New System.Drawing.Size(11, 18)
        Me.lblAL2.TabIndex = 271
        Me.lblAL2.Text = "?"
        Me.lblAL2.UseCompatibleTextRendering = True
        '
        'frmMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(910, 714)
        Me.Controls.Add(Me.lblAL2)
        Me.Controls.Add(Me.lblAL1)
        Me.Controls.Add(Me.lblBACKGAS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEXTSENSORUNIT)
        Me.Controls.Add(Me.picHEATER)
        Me.Controls.Add(Me.lblERRLINK)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnABOUT)
        Me.Controls.Add(Me.btnLOGGING)
        Me.Controls.Add(Me.btnSETUP)
        Me.Controls.Add(Me.btnOPTIONS)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblUPDATERATE)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnZOOM)
        Me.Controls.Add(Me.txtLOGGING_INFO)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.btnSIZEY)
        Me.Controls.Add(Me.btnSIZEX)
        Me.Controls.Add(Me.btnSCROLLY)
        Me.Controls.Add(Me.btnSCROLLX)
        Me.Controls.Add(Me.btnPLOT)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.panelCHART)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblEXTSENSORTYPE)
        Me.Controls.Add(Me.lblPCB_T_UNITS)
        Me.Controls.Add(Me.lblCELL_T_UNITS)
        Me.Controls.Add(Me.lblOXYUNIT)
        Me.Controls.Add(Me.lblOXYGEN)
        Me.Controls.Add(Me.lblEXTSENVALUE)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.btnQUIT)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnCONNECT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblCOMPINPUT)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lblPCBTEMP)
        Me.Controls.Add(Me.lblCELLTEMP)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblGAS)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LED_COMMS_OFF)
        Me.Controls.Add(Me.LED_COMMS_ON)
        Me.Controls.Add(Me.LED_ERRORS_OFF)
        Me.Controls.Add(Me.LED_ERRORS_ON)
        Me.Controls.Add(Me.LED_LOALARM_OFF)
        Me.Controls.Add(Me.LED_HIALARM_OFF)
        Me.Controls.Add(Me.LED_LOALARM_ON)
        Me.Controls.Add(Me.LED_HIALARM_ON)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_COMMS_OFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_COMMS_ON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_LOALARM_OFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_LOALARM_ON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelCHART.ResumeLayout(False)
        Me.panelCHART.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupMenuCHART.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_HIALARM_ON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_HIALARM_OFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_ERRORS_ON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED_ERRORS_OFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHEATER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnLOGGING As System.Windows.Forms.Button
    Friend WithEvents btnSETUP As System.Windows.Forms.Button
    Friend WithEvents btnCONNECT As System.Windows.Forms.Button
    Friend WithEvents btnHELP As System.Windows.Forms.Button
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents lblGAS As System.Windows.Forms.Label
    Friend WithEvents lblOXYGEN As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOXYUNIT As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblCELLTEMP As System.Windows.Forms.Label
    Friend WithEvents lblPCBTEMP As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblCOMPINPUT As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblEXTSENVALUE As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblCELL_T_UNITS As System.Windows.Forms.Label
    Friend WithEvents lblPCB_T_UNITS As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblEXTSENSORTYPE As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LED_COMMS_OFF As System.Windows.Forms.PictureBox
    Friend WithEvents LED_COMMS_ON As System.Windows.Forms.PictureBox
    Friend WithEvents LED_LOALARM_OFF As System.Windows.Forms.PictureBox
    Friend WithEvents LED_LOALARM_ON As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrLEDS As System.Windows.Forms.Timer
    Friend WithEvents tmrGETDATA As System.Windows.Forms.Timer
    Friend WithEvents panelCHART As System.Windows.Forms.Panel
    Friend WithEvents btnOPTIONS As System.Windows.Forms.Button
    Friend WithEvents btnZOOM As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSIZEY As System.Windows.Forms.Button
    Friend WithEvents btnSIZEX As System.Windows.Forms.Button
    Friend WithEvents btnSCROLLY As System.Windows.Forms.Button
    Friend WithEvents btnSCROLLX As System.Windows.Forms.Button
    Friend WithEvents btnPLOT As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents Chart As AxiStripChartXControl.AxiStripChartX
    Friend WithEvents tmrSECOND As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblUPDATERATE As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents popupMenuCHART As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLOGGING_INFO As System.Windows.Forms.TextBox
    Friend WithEvents tmrRX_LED As System.Windows.Forms.Timer
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnABOUT As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LED_HIALARM_ON As System.Windows.Forms.PictureBox
    Friend WithEvents LED_HIALARM_OFF As System.Windows.Forms.PictureBox
    Friend WithEvents LED_ERRORS_ON As System.Windows.Forms.PictureBox
    Friend WithEvents LED_ERRORS_OFF As System.Windows.Forms.PictureBox
    Friend WithEvents lblERRLINK As System.Windows.Forms.Label
    Friend WithEvents picHEATER As System.Windows.Forms.PictureBox
    Friend WithEvents tmrFLASH_HEATING As System.Windows.Forms.Timer
    Friend WithEvents lblEXTSENSORUNIT As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblBACKGAS As System.Windows.Forms.Label
    Friend WithEvents lblAL1 As System.Windows.Forms.Label
    Friend WithEvents lblAL2 As System.Windows.Forms.Label
End Class
