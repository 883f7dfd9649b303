<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try keeps the base Form's cleanup in the Finally below running even if disposing the
        ' component list throws.
        Try
            ' When disposing is False the call comes from the finalizer, so other managed objects
            ' must not be touched. The component list is then left to its own finalizer. It can
            ' also be Nothing if no component needing disposal was ever added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must run last and under every outcome. The base call tears down the child
            ' controls and the window handle, and that is what frees the controls declared below.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields hook Handles-clause handlers to whatever instance the field holds.
    ''' Assigning a new control to one of these fields unhooks the old control's handlers and hooks
    ''' the new one. Renaming a field breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite the txt prefix, these fields are Label controls and cannot be typed into. The
    ''' editable values are the TextBox and ComboBox fields declared further down.
    ''' </summary>
    Friend WithEvents txtTEMPUNIT As System.Windows.Forms.Label
    Friend WithEvents txtALARM1 As System.Windows.Forms.Label
    Friend WithEvents txtALARM2 As System.Windows.Forms.Label
    Friend WithEvents txtCHNL2OUTZERO As System.Windows.Forms.Label
    Friend WithEvents txt20PCNT As System.Windows.Forms.Label
    Friend WithEvents txt40PCNT As System.Windows.Forms.Label
    Friend WithEvents txt60PCNT As System.Windows.Forms.Label
    Friend WithEvents txt100PCNT As System.Windows.Forms.Label
    Friend WithEvents lblPRESSUREUNIT As System.Windows.Forms.Label
    Friend WithEvents lblPRRANGEMIN As System.Windows.Forms.Label
    Friend WithEvents txtCHNL2OUTSPAN As System.Windows.Forms.Label
    Friend WithEvents lblPRRANGEMAX As System.Windows.Forms.Label
    Friend WithEvents txt80PCNT As System.Windows.Forms.Label
    Friend WithEvents comboTEMPUNIT As System.Windows.Forms.ComboBox
    Friend WithEvents txtCHN2OPZ As System.Windows.Forms.TextBox
    Friend WithEvents txtCHN2OSPAN As System.Windows.Forms.TextBox
    Friend WithEvents txt20PCNTADJUST As System.Windows.Forms.TextBox
    Friend WithEvents txt40PCNTADJUST As System.Windows.Forms.TextBox
    Friend WithEvents txt60PCNTADJUST As System.Windows.Forms.TextBox
    Friend WithEvents txt80PCNTADJUST As System.Windows.Forms.TextBox
    Friend WithEvents txt100PCNTADJUST As System.Windows.Forms.TextBox
    Friend WithEvents btnAPPLY As System.Windows.Forms.Button
    Friend WithEvents lblEXTSENSORTYPE As System.Windows.Forms.Label
    Friend WithEvents comboEXTSENSORTYPE As System.Windows.Forms.ComboBox
    Friend WithEvents comboPRESSUREUNIT As System.Windows.Forms.ComboBox
    Friend WithEvents txtPR_RANGE_MIN As System.Windows.Forms.TextBox
    Friend WithEvents txtPR_RANGE_MAX As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblDAY As System.Windows.Forms.Label
    Friend WithEvents lblHOUR As System.Windows.Forms.Label
    Friend WithEvents lblMONTH As System.Windows.Forms.Label
    Friend WithEvents lblYEAR As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal and is always held between Minimum and Maximum. Code
    ''' reading it as a day, year, hour, minute or address needs an explicit conversion.
    ''' </summary>
    Friend WithEvents adjDAY As System.Windows.Forms.NumericUpDown
    Friend WithEvents adjYEAR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblWHOLEDATE As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblMINS As System.Windows.Forms.Label
    Friend WithEvents adjMINS As System.Windows.Forms.NumericUpDown
    Friend WithEvents adjHOURS As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblWHOLETIME As System.Windows.Forms.Label
    Friend WithEvents comboMONTH As System.Windows.Forms.ComboBox
    Friend WithEvents picSPINNER As System.Windows.Forms.PictureBox
    Friend WithEvents lblAPPLYCHANGES As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents adjID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnCALIBRATION As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblFIELDCAL As System.Windows.Forms.Label
    Friend WithEvents lblEXTCOMP As System.Windows.Forms.Label
    Friend WithEvents comboFIELDCAL As System.Windows.Forms.ComboBox
    Friend WithEvents comboEXTCOMP As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents btnSETDEFAULTS As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblGASNOW As System.Windows.Forms.Label
    Friend WithEvents comboGASTYPE As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblBACKGAS As System.Windows.Forms.Label
    Friend WithEvents comboBACKGASTYPE As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents comboALARM1 As System.Windows.Forms.ComboBox
    Friend WithEvents comboALARM2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtLOALARM As System.Windows.Forms.Label
    Friend WithEvents txtHIALARM As System.Windows.Forms.Label
    Friend WithEvents txtLOALSP As System.Windows.Forms.TextBox
    Friend WithEvents txtHIALSP As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents comboNAMUR As System.Windows.Forms.ComboBox
    Friend WithEvents lblNAMUR As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPARAMETERS))
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblDAY = New System.Windows.Forms.Label()
        Me.lblMONTH = New System.Windows.Forms.Label()
        Me.lblYEAR = New System.Windows.Forms.Label()
        Me.adjDAY = New System.Windows.Forms.NumericUpDown()
        Me.adjYEAR = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblWHOLEDATE = New System.Windows.Forms.Label()
        Me.comboMONTH = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblWHOLETIME = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblHOUR = New System.Windows.Forms.Label()
        Me.lblMINS = New System.Windows.Forms.Label()
        Me.adjHOURS = New System.Windows.Forms.NumericUpDown()
        Me.adjMINS = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.adjID = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblFIELDCAL = New System.Windows.Forms.Label()
        Me.comboFIELDCAL = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblEXTCOMP = New System.Windows.Forms.Label()
        Me.comboEXTCOMP = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.btnSETDEFAULTS = New System.Windows.Forms.Button()
        Me.txt20PCNT = New System.Windows.Forms.Label()
        Me.txt20PCNTADJUST = New System.Windows.Forms.TextBox()
        Me.txt40PCNTADJUST = New System.Windows.Forms.TextBox()
        Me.txt60PCNTADJUST = New System.Windows.Forms.TextBox()
        Me.txt80PCNTADJUST = New System.Windows.Forms.TextBox()
        Me.txt100PCNTADJUST = New System.Windows.Forms.TextBox()
        Me.txt40PCNT = New System.Windows.Forms.Label()
        Me.txt60PCNT = New System.Windows.Forms.Label()
        Me.txt80PCNT = New System.Windows.Forms.Label()
        Me.txt100PCNT = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblEXTSENSORTYPE = New System.Windows.Forms.Label()
        Me.lblPRESSUREUNIT = New System.Windows.Forms.Label()
        Me.lblPRRANGEMIN = New System.Windows.Forms.Label()
        Me.lblPRRANGEMAX = New System.Windows.Forms.Label()
        Me.comboEXTSENSORTYPE = New System.Windows.Forms.ComboBox()
        Me.comboPRESSUREUNIT = New System.Windows.Forms.ComboBox()
        Me.txtPR_RANGE_MIN = New System.Windows.Forms.TextBox()
        Me.txtPR_RANGE_MAX = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblBACKGAS = New System.Windows.Forms.Label()
        Me.comboBACKGASTYPE = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblGASNOW = New System.Windows.Forms.Label()
        Me.comboGASTYPE = New System.Windows.Forms.ComboBox()
        Me.txtTEMPUNIT = New System.Windows.Forms.Label()
        Me.comboTEMPUNIT = New System.Windows.Forms.ComboBox()
        Me.txtCHNL2OUTSPAN = New System.Windows.Forms.Label()
        Me.txtCHN2OSPAN = New System.Windows.Forms.TextBox()
        Me.txtCHN2OPZ = New System.Windows.Forms.TextBox()
        Me.txtCHNL2OUTZERO = New System.Windows.Forms.Label()
        Me.txtALARM2 = New System.Windows.Forms.Label()
        Me.comboALARM2 = New System.Windows.Forms.ComboBox()
        Me.comboALARM1 = New System.Windows.Forms.ComboBox()
        Me.txtALARM1 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtLOALARM = New System.Windows.Forms.Label()
        Me.txtHIALARM = New System.Windows.Forms.Label()
        Me.txtLOALSP = New System.Windows.Forms.TextBox()
        Me.txtHIALSP = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.comboNAMUR = New System.Windows.Forms.ComboBox()
        Me.lblNAMUR = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnAPPLY = New System.Windows.Forms.Button()
        Me.tmrCHECKBUSY = New System.Windows.Forms.Timer(Me.components)
        Me.picSPINNER = New System.Windows.Forms.PictureBox()
        Me.lblAPPLYCHANGES = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnCALIBRATION = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.adjDAY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjYEAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjHOURS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjMINS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(4, 521)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 25)
        Me.Label12.TabIndex = 273
        Me.Label12.Text = "Range min."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(4, 495)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 25)
        Me.Label16.TabIndex = 272
        Me.Label16.Text = "Pressure unit"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(4, 443)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 25)
        Me.Label17.TabIndex = 271
        Me.Label17.Text = "EXT. SENSOR"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(4, 469)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 25)
        Me.Label13.TabIndex = 268
        Me.Label13.Text = "Type"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(4, 417)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 25)
        Me.Label14.TabIndex = 267
        Me.Label14.Text = "100%"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(4, 391)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 25)
        Me.Label15.TabIndex = 266
        Me.Label15.Text = "80%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(4, 365)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 25)
        Me.Label3.TabIndex = 262
        Me.Label3.Text = "60%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(4, 339)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 25)
        Me.Label4.TabIndex = 261
        Me.Label4.Text = "40%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(4, 313)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 25)
        Me.Label7.TabIndex = 260
        Me.Label7.Text = "20%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(4, 287)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 25)
        Me.Label11.TabIndex = 259
        Me.Label11.Text = "EXT. COMPENSATION"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(4, 209)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 25)
        Me.Label10.TabIndex = 253
        Me.Label10.Text = "Chnl 2 out span"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(4, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 25)
        Me.Label9.TabIndex = 252
        Me.Label9.Text = "Chnl 2 out zero"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(4, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 25)
        Me.Label5.TabIndex = 251
        Me.Label5.Text = "Alarm 2 config."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(4, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 25)
        Me.Label6.TabIndex = 250
        Me.Label6.Text = "Alarm 1 config."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(4, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 25)
        Me.Label1.TabIndex = 249
        Me.Label1.Text = "Temperature unit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(4, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 25)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "GENERAL"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.91295!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.13437!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.58403!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.02366!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.40954!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.93545!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDAY, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMONTH, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblYEAR, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.adjDAY, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.adjYEAR, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWHOLEDATE, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.comboMONTH, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWHOLETIME, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHOUR, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMINS, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.adjHOURS, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.adjMINS, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblID, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.adjID, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFIELDCAL, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.comboFIELDCAL, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEXTCOMP, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.comboEXTCOMP, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSETDEFAULTS, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txt20PCNT, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txt20PCNTADJUST, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txt40PCNTADJUST, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txt60PCNTADJUST, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txt80PCNTADJUST, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txt100PCNTADJUST, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.txt40PCNT, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txt60PCNT, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txt80PCNT, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txt100PCNT, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 0, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEXTSENSORTYPE, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPRESSUREUNIT, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPRRANGEMIN, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPRRANGEMAX, 1, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.comboEXTSENSORTYPE, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.comboPRESSUREUNIT, 2, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPR_RANGE_MIN, 2, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPR_RANGE_MAX, 2, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBACKGAS, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.comboBACKGASTYPE, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGASNOW, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.comboGASTYPE, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTEMPUNIT, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.comboTEMPUNIT, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCHNL2OUTSPAN, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCHN2OSPAN, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCHN2OPZ, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCHNL2OUTZERO, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtALARM2, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.comboALARM2, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.comboALARM1, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtALARM1, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLOALARM, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtHIALARM, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLOALSP, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtHIALSP, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.comboNAMUR, 5, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNAMUR, 4, 18)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 65)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 24
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(730, 573)
        Me.TableLayoutPanel1.TabIndex = 276
        '
        'Label44
        '
        Me.Label44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(372, 443)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 25)
        Me.Label44.TabIndex = 429
        Me.Label44.Text = "NAMUR"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(615, 1)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 25)
        Me.Label24.TabIndex = 373
        Me.Label24.Text = "Adjust"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(503, 1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 25)
        Me.Label23.TabIndex = 372
        Me.Label23.Text = "Value now"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(4, 1)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 25)
        Me.Label40.TabIndex = 318
        Me.Label40.Text = "PARAMETER"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.UseCompatibleTextRendering = True
        '
        'Label39
        '
        Me.Label39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(372, 1)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 25)
        Me.Label39.TabIndex = 317
        Me.Label39.Text = "PARAMETER"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(156, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 25)
        Me.Label38.TabIndex = 316
        Me.Label38.Text = "Value now"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(266, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 25)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "Adjust"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(372, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 25)
        Me.Label18.TabIndex = 366
        Me.Label18.Text = "DATE"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'lblDAY
        '
        Me.lblDAY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDAY.AutoSize = True
        Me.lblDAY.BackColor = System.Drawing.Color.LightGray
        Me.lblDAY.ForeColor = System.Drawing.Color.Gray
        Me.lblDAY.Location = New System.Drawing.Point(503, 56)
        Me.lblDAY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDAY.Name = "lblDAY"
        Me.lblDAY.Size = New System.Drawing.Size(105, 19)
        Me.lblDAY.TabIndex = 376
        Me.lblDAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMONTH
        '
        Me.lblMONTH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMONTH.AutoSize = True
        Me.lblMONTH.BackColor = System.Drawing.Color.LightGray
        Me.lblMONTH.ForeColor = System.Drawing.Color.Gray
        Me.lblMONTH.Location = New System.Drawing.Point(503, 82)
        Me.lblMONTH.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMONTH.Name = "lblMONTH"
        Me.lblMONTH.Size = New System.Drawing.Size(105, 19)
        Me.lblMONTH.TabIndex = 382
        Me.lblMONTH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblYEAR
        '
        Me.lblYEAR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYEAR.AutoSize = True
        Me.lblYEAR.BackColor = System.Drawing.Color.LightGray
        Me.lblYEAR.ForeColor = System.Drawing.Color.Gray
        Me.lblYEAR.Location = New System.Drawing.Point(503, 108)
        Me.lblYEAR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblYEAR.Name = "lblYEAR"
        Me.lblYEAR.Size = New System.Drawing.Size(105, 19)
        Me.lblYEAR.TabIndex = 383
        Me.lblYEAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adjDAY
        '
        Me.adjDAY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjDAY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjDAY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjDAY.ForeColor = System.Drawing.Color.Black
        Me.adjDAY.Location = New System.Drawing.Point(615, 56)
        Me.adjDAY.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.adjDAY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.adjDAY.Name = "adjDAY"
        Me.adjDAY.Size = New System.Drawing.Size(111, 17)
        Me.adjDAY.TabIndex = 384
        Me.adjDAY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'adjYEAR
        '
        Me.adjYEAR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjYEAR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjYEAR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjYEAR.Location = New System.Drawing.Point(615, 108)
        Me.adjYEAR.Maximum = New Decimal(New Integer() {2099, 0, 0, 0})
        Me.adjYEAR.Minimum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.adjYEAR.Name = "adjYEAR"
        Me.adjYEAR.Size = New System.Drawing.Size(111, 17)
        Me.adjYEAR.TabIndex = 386
        Me.adjYEAR.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(372, 53)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 25)
        Me.Label21.TabIndex = 367
        Me.Label21.Text = "Day"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(372, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 25)
        Me.Label25.TabIndex = 380
        Me.Label25.Text = "Month"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label27
        '
        Me.Label27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(372, 105)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 25)
        Me.Label27.TabIndex = 381
        Me.Label27.Text = "Year"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.UseCompatibleTextRendering = True
        '
        'lblWHOLEDATE
        '
        Me.lblWHOLEDATE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWHOLEDATE.AutoSize = True
        Me.lblWHOLEDATE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWHOLEDATE.ForeColor = System.Drawing.Color.Gray
        Me.lblWHOLEDATE.Location = New System.Drawing.Point(503, 30)
        Me.lblWHOLEDATE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblWHOLEDATE.Name = "lblWHOLEDATE"
        Me.lblWHOLEDATE.Size = New System.Drawing.Size(105, 19)
        Me.lblWHOLEDATE.TabIndex = 392
        Me.lblWHOLEDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboMONTH
        '
        Me.comboMONTH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboMONTH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboMONTH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboMONTH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboMONTH.FormattingEnabled = True
        Me.comboMONTH.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"})
        Me.comboMONTH.Location = New System.Drawing.Point(615, 82)
        Me.comboMONTH.Name = "comboMONTH"
        Me.comboMONTH.Size = New System.Drawing.Size(111, 21)
        Me.comboMONTH.TabIndex = 394
        '
        'Label30
        '
        Me.Label30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(372, 131)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 25)
        Me.Label30.TabIndex = 387
        Me.Label30.Text = "TIME"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.UseCompatibleTextRendering = True
        '
        'lblWHOLETIME
        '
        Me.lblWHOLETIME.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWHOLETIME.AutoSize = True
        Me.lblWHOLETIME.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWHOLETIME.ForeColor = System.Drawing.Color.Gray
        Me.lblWHOLETIME.Location = New System.Drawing.Point(503, 134)
        Me.lblWHOLETIME.Margin = New System.Windows.Forms.Padding(3)
        Me.lblWHOLETIME.Name = "lblWHOLETIME"
        Me.lblWHOLETIME.Size = New System.Drawing.Size(105, 19)
        Me.lblWHOLETIME.TabIndex = 393
        Me.lblWHOLETIME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(372, 157)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 25)
        Me.Label22.TabIndex = 369
        Me.Label22.Text = "Hours"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(372, 183)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 25)
        Me.Label31.TabIndex = 388
        Me.Label31.Text = "Minutes"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.UseCompatibleTextRendering = True
        '
        'lblHOUR
        '
        Me.lblHOUR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHOUR.AutoSize = True
        Me.lblHOUR.BackColor = System.Drawing.Color.LightGray
        Me.lblHOUR.ForeColor = System.Drawing.Color.Gray
        Me.lblHOUR.Location = New System.Drawing.Point(503, 160)
        Me.lblHOUR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHOUR.Name = "lblHOUR"
        Me.lblHOUR.Size = New System.Drawing.Size(105, 19)
        Me.lblHOUR.TabIndex = 377
        Me.lblHOUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMINS
        '
        Me.lblMINS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMINS.AutoSize = True
        Me.lblMINS.BackColor = System.Drawing.Color.LightGray
        Me.lblMINS.ForeColor = System.Drawing.Color.Gray
        Me.lblMINS.Location = New System.Drawing.Point(503, 186)
        Me.lblMINS.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMINS.Name = "lblMINS"
        Me.lblMINS.Size = New System.Drawing.Size(105, 19)
        Me.lblMINS.TabIndex = 389
        Me.lblMINS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adjHOURS
        '
        Me.adjHOURS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjHOURS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjHOURS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjHOURS.Location = New System.Drawing.Point(615, 160)
        Me.adjHOURS.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.adjHOURS.Name = "adjHOURS"
        Me.adjHOURS.Size = New System.Drawing.Size(111, 17)
        Me.adjHOURS.TabIndex = 390
        '
        'adjMINS
        '
        Me.adjMINS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjMINS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjMINS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjMINS.Location = New System.Drawing.Point(615, 186)
        Me.adjMINS.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.adjMINS.Name = "adjMINS"
        Me.adjMINS.Size = New System.Drawing.Size(111, 17)
        Me.adjMINS.TabIndex = 391
        '
        'Button2
        '
        Me.Button2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button2, 2)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(503, 212)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(223, 19)
        Me.Button2.TabIndex = 371
        Me.Button2.Text = "Get PC date / time"
        Me.Button2.UseCompatibleTextRendering = True
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(372, 235)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(79, 25)
        Me.Label19.TabIndex = 395
        Me.Label19.Text = "MODBUS I.D."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(372, 261)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(97, 25)
        Me.Label20.TabIndex = 396
        Me.Label20.Text = "Value (1 to 127)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.UseCompatibleTextRendering = True
        '
        'lblID
        '
        Me.lblID.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblID.AutoSize = True
        Me.lblID.BackColor = System.Drawing.Color.LightGray
        Me.lblID.ForeColor = System.Drawing.Color.Gray
        Me.lblID.Location = New System.Drawing.Point(503, 264)
        Me.lblID.Margin = New System.Windows.Forms.Padding(3)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(105, 19)
        Me.lblID.TabIndex = 397
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adjID
        '
        Me.adjID.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjID.Location = New System.Drawing.Point(615, 264)
        Me.adjID.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.adjID.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.adjID.Name = "adjID"
        Me.adjID.Size = New System.Drawing.Size(111, 17)
        Me.adjID.TabIndex = 398
        Me.adjID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(372, 287)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 25)
        Me.Label26.TabIndex = 399
        Me.Label26.Text = "SETTINGS"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(372, 313)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 25)
        Me.Label28.TabIndex = 400
        Me.Label28.Text = "Field calibration"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.UseCompatibleTextRendering = True
        '
        'lblFIELDCAL
        '
        Me.lblFIELDCAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFIELDCAL.AutoSize = True
        Me.lblFIELDCAL.BackColor = System.Drawing.Color.LightGray
        Me.lblFIELDCAL.ForeColor = System.Drawing.Color.Gray
        Me.lblFIELDCAL.Location = New System.Drawing.Point(503, 316)
        Me.lblFIELDCAL.Margin = New System.Windows.Forms.Padding(3)
        Me.lblFIELDCAL.Name = "lblFIELDCAL"
        Me.lblFIELDCAL.Size = New System.Drawing.Size(105, 19)
        Me.lblFIELDCAL.TabIndex = 404
        Me.lblFIELDCAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboFIELDCAL
        '
        Me.comboFIELDCAL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboFIELDCAL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboFIELDCAL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboFIELDCAL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboFIELDCAL.FormattingEnabled = True
        Me.comboFIELDCAL.Items.AddRange(New Object() {"On", "Off"})
        Me.comboFIELDCAL.Location = New System.Drawing.Point(615, 316)
        Me.comboFIELDCAL.Name = "comboFIELDCAL"
        Me.comboFIELDCAL.Size = New System.Drawing.Size(111, 21)
        Me.comboFIELDCAL.TabIndex = 408
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(372, 339)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 25)
        Me.Label32.TabIndex = 402
        Me.Label32.Text = "Ext. comp."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.UseCompatibleTextRendering = True
        '
        'lblEXTCOMP
        '
        Me.lblEXTCOMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEXTCOMP.AutoSize = True
        Me.lblEXTCOMP.BackColor = System.Drawing.Color.LightGray
        Me.lblEXTCOMP.ForeColor = System.Drawing.Color.Gray
        Me.lblEXTCOMP.Location = New System.Drawing.Point(503, 342)
        Me.lblEXTCOMP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblEXTCOMP.Name = "lblEXTCOMP"
        Me.lblEXTCOMP.Size = New System.Drawing.Size(105, 19)
        Me.lblEXTCOMP.TabIndex = 406
        Me.lblEXTCOMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboEXTCOMP
        '
        Me.comboEXTCOMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboEXTCOMP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboEXTCOMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboEXTCOMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboEXTCOMP.FormattingEnabled = True
        Me.comboEXTCOMP.Items.AddRange(New Object() {"On", "Off"})
        Me.comboEXTCOMP.Location = New System.Drawing.Point(615, 342)
        Me.comboEXTCOMP.Name = "comboEXTCOMP"
        Me.comboEXTCOMP.Size = New System.Drawing.Size(111, 21)
        Me.comboEXTCOMP.TabIndex = 410
        '
        'Label35
        '
        Me.Label35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(372, 391)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 25)
        Me.Label35.TabIndex = 413
        Me.Label35.Text = "Set defaults"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.UseCompatibleTextRendering = True
        '
        'btnSETDEFAULTS
        '
        Me.btnSETDEFAULTS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSETDEFAULTS.BackColor = System.Drawing.Color.LightGray
        Me.btnSETDEFAULTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSETDEFAULTS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSETDEFAULTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSETDEFAULTS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSETDEFAULTS.ForeColor = System.Drawing.Color.Black
        Me.btnSETDEFAULTS.Location = New System.Drawing.Point(503, 394)
        Me.btnSETDEFAULTS.Name = "btnSETDEFAULTS"
        Me.btnSETDEFAULTS.Size = New System.Drawing.Size(105, 19)
        Me.btnSETDEFAULTS.TabIndex = 414
        Me.btnSETDEFAULTS.Text = "Do it..."
        Me.btnSETDEFAULTS.UseCompatibleTextRendering = True
        Me.btnSETDEFAULTS.UseVisualStyleBackColor = False
        '
        'txt20PCNT
        '
        Me.txt20PCNT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt20PCNT.AutoSize = True
        Me.txt20PCNT.BackColor = System.Drawing.Color.LightGray
        Me.txt20PCNT.ForeColor = System.Drawing.Color.Gray
        Me.txt20PCNT.Location = New System.Drawing.Point(156, 316)
        Me.txt20PCNT.Margin = New System.Windows.Forms.Padding(3)
        Me.txt20PCNT.Name = "txt20PCNT"
        Me.txt20PCNT.Size = New System.Drawing.Size(103, 19)
        Me.txt20PCNT.TabIndex = 323
        Me.txt20PCNT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt20PCNTADJUST
        '
        Me.txt20PCNTADJUST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt20PCNTADJUST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt20PCNTADJUST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt20PCNTADJUST.Location = New System.Drawing.Point(266, 316)
        Me.txt20PCNTADJUST.Multiline = True
        Me.txt20PCNTADJUST.Name = "txt20PCNTADJUST"
        Me.txt20PCNTADJUST.Size = New System.Drawing.Size(99, 19)
        Me.txt20PCNTADJUST.TabIndex = 356
        '
        'txt40PCNTADJUST
        '
        Me.txt40PCNTADJUST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt40PCNTADJUST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt40PCNTADJUST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt40PCNTADJUST.Location = New System.Drawing.Point(266, 342)
        Me.txt40PCNTADJUST.Multiline = True
        Me.txt40PCNTADJUST.Name = "txt40PCNTADJUST"
        Me.txt40PCNTADJUST.Size = New System.Drawing.Size(99, 19)
        Me.txt40PCNTADJUST.TabIndex = 357
        '
        'txt60PCNTADJUST
        '
        Me.txt60PCNTADJUST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt60PCNTADJUST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt60PCNTADJUST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt60PCNTADJUST.Location = New System.Drawing.Point(266, 368)
        Me.txt60PCNTADJUST.Multiline = True
        Me.txt60PCNTADJUST.Name = "txt60PCNTADJUST"
        Me.txt60PCNTADJUST.Size = New System.Drawing.Size(99, 19)
        Me.txt60PCNTADJUST.TabIndex = 358
        '
        'txt80PCNTADJUST
        '
        Me.txt80PCNTADJUST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt80PCNTADJUST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt80PCNTADJUST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt80PCNTADJUST.Location = New System.Drawing.Point(266, 394)
        Me.txt80PCNTADJUST.Multiline = True
        Me.txt80PCNTADJUST.Name = "txt80PCNTADJUST"
        Me.txt80PCNTADJUST.Size = New System.Drawing.Size(99, 19)
        Me.txt80PCNTADJUST.TabIndex = 359
        '
        'txt100PCNTADJUST
        '
        Me.txt100PCNTADJUST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt100PCNTADJUST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt100PCNTADJUST.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt100PCNTADJUST.Location = New System.Drawing.Point(266, 420)
        Me.txt100PCNTADJUST.Multiline = True
        Me.txt100PCNTADJUST.Name = "txt100PCNTADJUST"
        Me.txt100PCNTADJUST.Size = New System.Drawing.Size(99, 19)
        Me.txt100PCNTADJUST.TabIndex = 360
        '
        'txt40PCNT
        '
        Me.txt40PCNT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt40PCNT.AutoSize = True
        Me.txt40PCNT.BackColor = System.Drawing.Color.LightGray
        Me.txt40PCNT.ForeColor = System.Drawing.Color.Gray
        Me.txt40PCNT.Location = New System.Drawing.Point(156, 342)
        Me.txt40PCNT.Margin = New System.Windows.Forms.Padding(3)
        Me.txt40PCNT.Name = "txt40PCNT"
        Me.txt40PCNT.Size = New System.Drawing.Size(103, 19)
        Me.txt40PCNT.TabIndex = 324
        Me.txt40PCNT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt60PCNT
        '
        Me.txt60PCNT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt60PCNT.AutoSize = True
        Me.txt60PCNT.BackColor = System.Drawing.Color.LightGray
        Me.txt60PCNT.ForeColor = System.Drawing.Color.Gray
        Me.txt60PCNT.Location = New System.Drawing.Point(156, 368)
        Me.txt60PCNT.Margin = New System.Windows.Forms.Padding(3)
        Me.txt60PCNT.Name = "txt60PCNT"
        Me.txt60PCNT.Size = New System.Drawing.Size(103, 19)
        Me.txt60PCNT.TabIndex = 325
        Me.txt60PCNT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt80PCNT
        '
        Me.txt80PCNT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt80PCNT.AutoSize = True
        Me.txt80PCNT.BackColor = System.Drawing.Color.LightGray
        Me.txt80PCNT.ForeColor = System.Drawing.Color.Gray
        Me.txt80PCNT.Location = New System.Drawing.Point(156, 394)
        Me.txt80PCNT.Margin = New System.Windows.Forms.Padding(3)
        Me.txt80PCNT.Name = "txt80PCNT"
        Me.txt80PCNT.Size = New System.Drawing.Size(103, 19)
        Me.txt80PCNT.TabIndex = 350
        Me.txt80PCNT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt100PCNT
        '
        Me.txt100PCNT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt100PCNT.AutoSize = True
        Me.txt100PCNT.BackColor = System.Drawing.Color.LightGray
        Me.txt100PCNT.ForeColor = System.Drawing.Color.Gray
        Me.txt100PCNT.Location = New System.Drawing.Point(156, 420)
        Me.txt100PCNT.Margin = New System.Windows.Forms.Padding(3)
        Me.txt100PCNT.Name = "txt100PCNT"
        Me.txt100PCNT.Size = New System.Drawing.Size(103, 19)
        Me.txt100PCNT.TabIndex = 326
        Me.txt100PCNT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(4, 547)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 25)
        Me.Label37.TabIndex = 314
        Me.Label37.Text = "Range max."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.UseCompatibleTextRendering = True
        '
        'lblEXTSENSORTYPE
        '
        Me.lblEXTSENSORTYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEXTSENSORTYPE.AutoSize = True
        Me.lblEXTSENSORTYPE.BackColor = System.Drawing.Color.LightGray
        Me.lblEXTSENSORTYPE.ForeColor = System.Drawing.Color.Gray
        Me.lblEXTSENSORTYPE.Location = New System.Drawing.Point(156, 472)
        Me.lblEXTSENSORTYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblEXTSENSORTYPE.Name = "lblEXTSENSORTYPE"
        Me.lblEXTSENSORTYPE.Size = New System.Drawing.Size(103, 19)
        Me.lblEXTSENSORTYPE.TabIndex = 361
        Me.lblEXTSENSORTYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPRESSUREUNIT
        '
        Me.lblPRESSUREUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPRESSUREUNIT.AutoSize = True
        Me.lblPRESSUREUNIT.BackColor = System.Drawing.Color.LightGray
        Me.lblPRESSUREUNIT.ForeColor = System.Drawing.Color.Gray
        Me.lblPRESSUREUNIT.Location = New System.Drawing.Point(156, 498)
        Me.lblPRESSUREUNIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPRESSUREUNIT.Name = "lblPRESSUREUNIT"
        Me.lblPRESSUREUNIT.Size = New System.Drawing.Size(103, 19)
        Me.lblPRESSUREUNIT.TabIndex = 328
        Me.lblPRESSUREUNIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPRRANGEMIN
        '
        Me.lblPRRANGEMIN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPRRANGEMIN.AutoSize = True
        Me.lblPRRANGEMIN.BackColor = System.Drawing.Color.LightGray
        Me.lblPRRANGEMIN.ForeColor = System.Drawing.Color.Gray
        Me.lblPRRANGEMIN.Location = New System.Drawing.Point(156, 524)
        Me.lblPRRANGEMIN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPRRANGEMIN.Name = "lblPRRANGEMIN"
        Me.lblPRRANGEMIN.Size = New System.Drawing.Size(103, 19)
        Me.lblPRRANGEMIN.TabIndex = 329
        Me.lblPRRANGEMIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPRRANGEMAX
        '
        Me.lblPRRANGEMAX.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPRRANGEMAX.AutoSize = True
        Me.lblPRRANGEMAX.BackColor = System.Drawing.Color.LightGray
        Me.lblPRRANGEMAX.ForeColor = System.Drawing.Color.Gray
        Me.lblPRRANGEMAX.Location = New System.Drawing.Point(156, 550)
        Me.lblPRRANGEMAX.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPRRANGEMAX.Name = "lblPRRANGEMAX"
        Me.lblPRRANGEMAX.Size = New System.Drawing.Size(103, 19)
        Me.lblPRRANGEMAX.TabIndex = 349
        Me.lblPRRANGEMAX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboEXTSENSORTYPE
        '
        Me.comboEXTSENSORTYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboEXTSENSORTYPE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboEXTSENSORTYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboEXTSENSORTYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboEXTSENSORTYPE.FormattingEnabled = True
        Me.comboEXTSENSORTYPE.Items.AddRange(New Object() {"None", "Dew point", "Temperature", "Pressure", "Other"})
        Me.comboEXTSENSORTYPE.Location = New System.Drawing.Point(266, 472)
        Me.comboEXTSENSORTYPE.Name = "comboEXTSENSORTYPE"
        Me.comboEXTSENSORTYPE.Size = New System.Drawing.Size(99, 21)
        Me.comboEXTSENSORTYPE.TabIndex = 362
        '
        'comboPRESSUREUNIT
        '
        Me.comboPRESSUREUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboPRESSUREUNIT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboPRESSUREUNIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPRESSUREUNIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboPRESSUREUNIT.FormattingEnabled = True
        Me.comboPRESSUREUNIT.Items.AddRange(New Object() {"psia", "bara", "kPa"})
        Me.comboPRESSUREUNIT.Location = New System.Drawing.Point(266, 498)
        Me.comboPRESSUREUNIT.Name = "comboPRESSUREUNIT"
        Me.comboPRESSUREUNIT.Size = New System.Drawing.Size(99, 21)
        Me.comboPRESSUREUNIT.TabIndex = 363
        '
        'txtPR_RANGE_MIN
        '
        Me.txtPR_RANGE_MIN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPR_RANGE_MIN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPR_RANGE_MIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPR_RANGE_MIN.Location = New System.Drawing.Point(266, 524)
        Me.txtPR_RANGE_MIN.Multiline = True
        Me.txtPR_RANGE_MIN.Name = "txtPR_RANGE_MIN"
        Me.txtPR_RANGE_MIN.Size = New System.Drawing.Size(99, 19)
        Me.txtPR_RANGE_MIN.TabIndex = 364
        '
        'txtPR_RANGE_MAX
        '
        Me.txtPR_RANGE_MAX.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPR_RANGE_MAX.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPR_RANGE_MAX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPR_RANGE_MAX.Location = New System.Drawing.Point(266, 550)
        Me.txtPR_RANGE_MAX.Multiline = True
        Me.txtPR_RANGE_MAX.Name = "txtPR_RANGE_MAX"
        Me.txtPR_RANGE_MAX.Size = New System.Drawing.Size(99, 19)
        Me.txtPR_RANGE_MAX.TabIndex = 365
        '
        'Label33
        '
        Me.Label33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Enabled = False
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(4, 261)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 25)
        Me.Label33.TabIndex = 418
        Me.Label33.Text = "Back gas"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.UseCompatibleTextRendering = True
        Me.Label33.Visible = False
        '
        'lblBACKGAS
        '
        Me.lblBACKGAS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBACKGAS.AutoSize = True
        Me.lblBACKGAS.BackColor = System.Drawing.Color.LightGray
        Me.lblBACKGAS.Enabled = False
        Me.lblBACKGAS.ForeColor = System.Drawing.Color.Gray
        Me.lblBACKGAS.Location = New System.Drawing.Point(156, 264)
        Me.lblBACKGAS.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBACKGAS.Name = "lblBACKGAS"
        Me.lblBACKGAS.Size = New System.Drawing.Size(103, 19)
        Me.lblBACKGAS.TabIndex = 419
        Me.lblBACKGAS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBACKGAS.Visible = False
        '
        'comboBACKGASTYPE
        '
        Me.comboBACKGASTYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboBACKGASTYPE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboBACKGASTYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBACKGASTYPE.Enabled = False
        Me.comboBACKGASTYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboBACKGASTYPE.FormattingEnabled = True
        Me.comboBACKGASTYPE.Items.AddRange(New Object() {"Air", "Ar", "BioG", "C2H4", "C2H6", "C3H8", "C3H6", "C4H6", "CH4", "CO2", "CO", "H2", "He", "Kr", "N2", "N20", "Ne", "NH3", "NO", "O2", "SF6", "SynG", "Xe", "HxCy"})
        Me.comboBACKGASTYPE.Location = New System.Drawing.Point(266, 264)
        Me.comboBACKGASTYPE.Name = "comboBACKGASTYPE"
        Me.comboBACKGASTYPE.Size = New System.Drawing.Size(99, 21)
        Me.comboBACKGASTYPE.TabIndex = 420
        Me.comboBACKGASTYPE.Visible = False
        '
        'Label29
        '
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(4, 235)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(54, 25)
        Me.Label29.TabIndex = 415
        Me.Label29.Text = "Gas type"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.UseCompatibleTextRendering = True
        '
        'lblGASNOW
        '
        Me.lblGASNOW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGASNOW.AutoSize = True
        Me.lblGASNOW.BackColor = System.Drawing.Color.LightGray
        Me.lblGASNOW.ForeColor = System.Drawing.Color.Gray
        Me.lblGASNOW.Location = New System.Drawing.Point(156, 238)
        Me.lblGASNOW.Margin = New System.Windows.Forms.Padding(3)
        Me.lblGASNOW.Name = "lblGASNOW"
        Me.lblGASNOW.Size = New System.Drawing.Size(103, 19)
        Me.lblGASNOW.TabIndex = 416
        Me.lblGASNOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboGASTYPE
        '
        Me.comboGASTYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboGASTYPE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboGASTYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGASTYPE.Enabled = False
        Me.comboGASTYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboGASTYPE.FormattingEnabled = True
        Me.comboGASTYPE.Items.AddRange(New Object() {"Air", "Ar", "BioG", "C2H4", "C2H6", "C3H8", "C3H6", "C4H6", "CH4", "CO2", "CO", "H2", "He", "Kr", "N2", "N20", "Ne", "NH3", "NO", "O2", "SF6", "SynG", "Xe", "HxCy"})
        Me.comboGASTYPE.Location = New System.Drawing.Point(266, 238)
        Me.comboGASTYPE.Name = "comboGASTYPE"
        Me.comboGASTYPE.Size = New System.Drawing.Size(99, 21)
        Me.comboGASTYPE.TabIndex = 417
        Me.comboGASTYPE.Visible = False
        '
        'txtTEMPUNIT
        '
        Me.txtTEMPUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTEMPUNIT.AutoSize = True
        Me.txtTEMPUNIT.BackColor = System.Drawing.Color.LightGray
        Me.txtTEMPUNIT.ForeColor = System.Drawing.Color.Gray
        Me.txtTEMPUNIT.Location = New System.Drawing.Point(156, 56)
        Me.txtTEMPUNIT.Margin = New System.Windows.Forms.Padding(3)
        Me.txtTEMPUNIT.Name = "txtTEMPUNIT"
        Me.txtTEMPUNIT.Size = New System.Drawing.Size(103, 19)
        Me.txtTEMPUNIT.TabIndex = 319
        Me.txtTEMPUNIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboTEMPUNIT
        '
        Me.comboTEMPUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboTEMPUNIT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboTEMPUNIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboTEMPUNIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboTEMPUNIT.FormattingEnabled = True
        Me.comboTEMPUNIT.Items.AddRange(New Object() {"°C", "°F", "°K"})
        Me.comboTEMPUNIT.Location = New System.Drawing.Point(266, 56)
        Me.comboTEMPUNIT.Name = "comboTEMPUNIT"
        Me.comboTEMPUNIT.Size = New System.Drawing.Size(99, 21)
        Me.comboTEMPUNIT.TabIndex = 351
        '
        'txtCHNL2OUTSPAN
        '
        Me.txtCHNL2OUTSPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCHNL2OUTSPAN.AutoSize = True
        Me.txtCHNL2OUTSPAN.BackColor = System.Drawing.Color.LightGray
        Me.txtCHNL2OUTSPAN.ForeColor = System.Drawing.Color.Gray
        Me.txtCHNL2OUTSPAN.Location = New System.Drawing.Point(156, 212)
        Me.txtCHNL2OUTSPAN.Margin = New System.Windows.Forms.Padding(3)
        Me.txtCHNL2OUTSPAN.Name = "txtCHNL2OUTSPAN"
        Me.txtCHNL2OUTSPAN.Size = New System.Drawing.Size(103, 19)
        Me.txtCHNL2OUTSPAN.TabIndex = 330
        Me.txtCHNL2OUTSPAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCHN2OSPAN
        '
        Me.txtCHN2OSPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCHN2OSPAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCHN2OSPAN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCHN2OSPAN.Location = New System.Drawing.Point(266, 212)
        Me.txtCHN2OSPAN.Multiline = True
        Me.txtCHN2OSPAN.Name = "txtCHN2OSPAN"
        Me.txtCHN2OSPAN.Size = New System.Drawing.Size(99, 19)
        Me.txtCHN2OSPAN.TabIndex = 355
        '
        'txtCHN2OPZ
        '
        Me.txtCHN2OPZ.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCHN2OPZ.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCHN2OPZ.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCHN2OPZ.Location = New System.Drawing.Point(266, 186)
        Me.txtCHN2OPZ.Multiline = True
        Me.txtCHN2OPZ.Name = "txtCHN2OPZ"
        Me.txtCHN2OPZ.Size = New System.Drawing.Size(99, 19)
        Me.txtCHN2OPZ.TabIndex = 354
        '
        'txtCHNL2OUTZERO
        '
        Me.txtCHNL2OUTZERO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCHNL2OUTZERO.AutoSize = True
        Me.txtCHNL2OUTZERO.BackColor = System.Drawing.Color.LightGray
        Me.txtCHNL2OUTZERO.ForeColor = System.Drawing.Color.Gray
        Me.txtCHNL2OUTZERO.Location = New System.Drawing.Point(156, 186)
        Me.txtCHNL2OUTZERO.Margin = New System.Windows.Forms.Padding(3)
        Me.txtCHNL2OUTZERO.Name = "txtCHNL2OUTZERO"
        Me.txtCHNL2OUTZERO.Size = New System.Drawing.Size(103, 19)
        Me.txtCHNL2OUTZERO.TabIndex = 322
        Me.txtCHNL2OUTZERO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtALARM2
        '
        Me.txtALARM2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtALARM2.AutoSize = True
        Me.txtALARM2.BackColor = System.Drawing.Color.LightGray
        Me.txtALARM2.ForeColor = System.Drawing.Color.Gray
        Me.txtALARM2.Location = New System.Drawing.Point(156, 160)
        Me.txtALARM2.Margin = New System.Windows.Forms.Padding(3)
        Me.txtALARM2.Name = "txtALARM2"
        Me.txtALARM2.Size = New System.Drawing.Size(103, 19)
        Me.txtALARM2.TabIndex = 321
        Me.txtALARM2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboALARM2
        '
        Me.comboALARM2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboALARM2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboALARM2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboALARM2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboALARM2.FormattingEnabled = True
        Me.comboALARM2.Items.AddRange(New Object() {"OFF", "LOW", "HIGH"})
        Me.comboALARM2.Location = New System.Drawing.Point(266, 160)
        Me.comboALARM2.Name = "comboALARM2"
        Me.comboALARM2.Size = New System.Drawing.Size(99, 21)
        Me.comboALARM2.TabIndex = 422
        '
        'comboALARM1
        '
        Me.comboALARM1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboALARM1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboALARM1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboALARM1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboALARM1.FormattingEnabled = True
        Me.comboALARM1.Items.AddRange(New Object() {"OFF", "LOW", "HIGH"})
        Me.comboALARM1.Location = New System.Drawing.Point(266, 134)
        Me.comboALARM1.Name = "comboALARM1"
        Me.comboALARM1.Size = New System.Drawing.Size(99, 21)
        Me.comboALARM1.TabIndex = 421
        '
        'txtALARM1
        '
        Me.txtALARM1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtALARM1.AutoSize = True
        Me.txtALARM1.BackColor = System.Drawing.Color.LightGray
        Me.txtALARM1.ForeColor = System.Drawing.Color.Gray
        Me.txtALARM1.Location = New System.Drawing.Point(156, 134)
        Me.txtALARM1.Margin = New System.Windows.Forms.Padding(3)
        Me.txtALARM1.Name = "txtALARM1"
        Me.txtALARM1.Size = New System.Drawing.Size(103, 19)
        Me.txtALARM1.TabIndex = 320
        Me.txtALARM1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(4, 79)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(71, 25)
        Me.Label42.TabIndex = 423
        Me.Label42.Text = "Alarm 1 s/p"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.UseCompatibleTextRendering = True
        '
        'Label43
        '
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gray
        Me.Label43.Location = New System.Drawing.Point(4, 105)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(71, 25)
        Me.Label43.TabIndex = 424
        Me.Label43.Text = "Alarm 2 s/p"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.UseCompatibleTextRendering = True
        '
        'txtLOALARM
        '
        Me.txtLOALARM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLOALARM.AutoSize = True
        Me.txtLOALARM.BackColor = System.Drawing.Color.LightGray
        Me.txtLOALARM.ForeColor = System.Drawing.Color.Gray
        Me.txtLOALARM.Location = New System.Drawing.Point(156, 82)
        Me.txtLOALARM.Margin = New System.Windows.Forms.Padding(3)
        Me.txtLOALARM.Name = "txtLOALARM"
        Me.txtLOALARM.Size = New System.Drawing.Size(103, 19)
        Me.txtLOALARM.TabIndex = 425
        Me.txtLOALARM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHIALARM
        '
        Me.txtHIALARM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHIALARM.AutoSize = True
        Me.txtHIALARM.BackColor = System.Drawing.Color.LightGray
        Me.txtHIALARM.ForeColor = System.Drawing.Color.Gray
        Me.txtHIALARM.Location = New System.Drawing.Point(156, 108)
        Me.txtHIALARM.Margin = New System.Windows.Forms.Padding(3)
        Me.txtHIALARM.Name = "txtHIALARM"
        Me.txtHIALARM.Size = New System.Drawing.Size(103, 19)
        Me.txtHIALARM.TabIndex = 426
        Me.txtHIALARM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLOALSP
        '
        Me.txtLOALSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLOALSP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLOALSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLOALSP.Location = New System.Drawing.Point(266, 82)
        Me.txtLOALSP.Multiline = True
        Me.txtLOALSP.Name = "txtLOALSP"
        Me.txtLOALSP.Size = New System.Drawing.Size(99, 19)
        Me.txtLOALSP.TabIndex = 427
        '
        'txtHIALSP
        '
        Me.txtHIALSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHIALSP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtHIALSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHIALSP.Location = New System.Drawing.Point(266, 108)
        Me.txtHIALSP.Multiline = True
        Me.txtHIALSP.Name = "txtHIALSP"
        Me.txtHIALSP.Size = New System.Drawing.Size(99, 19)
        Me.txtHIALSP.TabIndex = 428
        '
        'Label34
        '
        Me.Label34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(372, 365)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 25)
        Me.Label34.TabIndex = 412
        Me.Label34.Text = "FACTORY DEFAULTS"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.UseCompatibleTextRendering = True
        '
        'Label46
        '
        Me.Label46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(372, 469)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 25)
        Me.Label46.TabIndex = 431
        Me.Label46.Text = "Error level"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.UseCompatibleTextRendering = True
        '
        'comboNAMUR
        '
        Me.comboNAMUR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboNAMUR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboNAMUR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboNAMUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboNAMUR.FormattingEnabled = True
        Me.comboNAMUR.Items.AddRange(New Object() {"LOW", "HIGH"})
        Me.comboNAMUR.Location = New System.Drawing.Point(615, 472)
        Me.comboNAMUR.Name = "comboNAMUR"
        Me.comboNAMUR.Size = New System.Drawing.Size(111, 21)
        Me.comboNAMUR.TabIndex = 432
        '
        'lblNAMUR
        '
        Me.lblNAMUR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNAMUR.AutoSize = True
        Me.lblNAMUR.BackColor = System.Drawing.Color.LightGray
        Me.lblNAMUR.ForeColor = System.Drawing.Color.Gray
        Me.lblNAMUR.Location = New System.Drawing.Point(503, 472)
        Me.lblNAMUR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblNAMUR.Name = "lblNAMUR"
        Me.lblNAMUR.Size = New System.Drawing.Size(105, 19)
        Me.lblNAMUR.TabIndex = 433
        Me.lblNAMUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(655, 658)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(87, 22)
        Me.btnCLOSE.TabIndex = 277
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(12, 658)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 22)
        Me.Button1.TabIndex = 279
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnAPPLY
        '
        Me.btnAPPLY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAPPLY.BackColor = System.Drawing.Color.LightGray
        Me.btnAPPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAPPLY.Enabled = False
        Me.btnAPPLY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAPPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPPLY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLY.ForeColor = System.Drawing.Color.Black
        Me.btnAPPLY.Location = New System.Drawing.Point(562, 658)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(87, 22)
        Me.btnAPPLY.TabIndex = 280
        Me.btnAPPLY.Text = "Apply"
        Me.btnAPPLY.UseCompatibleTextRendering = True
        Me.btnAPPLY.UseVisualStyleBackColor = False
        '
        'picSPINNER
        '
        Me.picSPINNER.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picSPINNER.Image = CType(resources.GetObject("picSPINNER.Image"), System.Drawing.Image)
        Me.picSPINNER.Location = New System.Drawing.Point(402, 653)
        Me.picSPINNER.Name = "picSPINNER"
        Me.picSPINNER.Size = New System.Drawing.Size(32, 32)
        Me.picSPINNER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSPINNER.TabIndex = 354
        Me.picSPINNER.TabStop = False
        Me.picSPINNER.Visible = False
        '
        'lblAPPLYCHANGES
        '
        Me.lblAPPLYCHANGES.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAPPLYCHANGES.AutoSize = True
        Me.lblAPPLYCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPLYCHANGES.ForeColor = System.Drawing.Color.Gray
        Me.lblAPPLYCHANGES.Location = New System.Drawing.Point(441, 660)
        Me.lblAPPLYCHANGES.Name = "lblAPPLYCHANGES"
        Me.lblAPPLYCHANGES.Size = New System.Drawing.Size(115, 18)
        Me.lblAPPLYCHANGES.TabIndex = 353
        Me.lblAPPLYCHANGES.Text = "Applying changes..."
        Me.lblAPPLYCHANGES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAPPLYCHANGES.UseCompatibleTextRendering = True
        Me.lblAPPLYCHANGES.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(105, 658)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(87, 22)
        Me.Button3.TabIndex = 355
        Me.Button3.Text = "View more..."
        Me.Button3.UseCompatibleTextRendering = True
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btnCALIBRATION
        '
        Me.btnCALIBRATION.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCALIBRATION.BackColor = System.Drawing.Color.LightGray
        Me.btnCALIBRATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCALIBRATION.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCALIBRATION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCALIBRATION.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCALIBRATION.ForeColor = System.Drawing.Color.Black
        Me.btnCALIBRATION.Location = New System.Drawing.Point(198, 658)
        Me.btnCALIBRATION.Name = "btnCALIBRATION"
        Me.btnCALIBRATION.Size = New System.Drawing.Size(87, 22)
        Me.btnCALIBRATION.TabIndex = 356
        Me.btnCALIBRATION.Text = "Calibration..."
        Me.btnCALIBRATION.UseCompatibleTextRendering = True
        Me.btnCALIBRATION.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.DarkGray
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(0, 30)
        Me.Label36.Margin = New System.Windows.Forms.Padding(3, 3, 3, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Padding = New System.Windows.Forms.Padding(3)
        Me.Label36.Size = New System.Drawing.Size(754, 5)
        Me.Label36.TabIndex = 358
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(0, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(754, 30)
        Me.Label41.TabIndex = 357
        Me.Label41.Text = "Parameters / Field calibration"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmPARAMETERS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(754, 692)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.btnCALIBRATION)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.picSPINNER)
        Me.Controls.Add(Me.lblAPPLYCHANGES)
        Me.Controls.Add(Me.btnAPPLY)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPARAMETERS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XTC 601 Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.adjDAY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjYEAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjHOURS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjMINS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
