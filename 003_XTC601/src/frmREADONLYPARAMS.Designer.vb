<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmREADONLYPARAMS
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblBACKGVCOMPADC = New System.Windows.Forms.Label()
        Me.lblBACKGZERO = New System.Windows.Forms.Label()
        Me.lblBACKGCALVAL = New System.Windows.Forms.Label()
        Me.lblBACKGSPAN = New System.Windows.Forms.Label()
        Me.lblPIDDERIV = New System.Windows.Forms.Label()
        Me.lblPIDINT = New System.Windows.Forms.Label()
        Me.lblPIDPROP = New System.Windows.Forms.Label()
        Me.lblCELLTSP = New System.Windows.Forms.Label()
        Me.lblCAL02REF3 = New System.Windows.Forms.Label()
        Me.lblCAL02REF2 = New System.Windows.Forms.Label()
        Me.lblCAL02REF1 = New System.Windows.Forms.Label()
        Me.lblGAINPOTWIPERVAL = New System.Windows.Forms.Label()
        Me.lblBRIDGEPOTWIPERVAL = New System.Windows.Forms.Label()
        Me.lblHSRVAR1 = New System.Windows.Forms.Label()
        Me.lblCAL02ADC5 = New System.Windows.Forms.Label()
        Me.lblCAL02ADC4 = New System.Windows.Forms.Label()
        Me.lblCAL02ADC3 = New System.Windows.Forms.Label()
        Me.lblCAL02ADC2 = New System.Windows.Forms.Label()
        Me.lblCAL02ADC1 = New System.Windows.Forms.Label()
        Me.lblCAL02REF5 = New System.Windows.Forms.Label()
        Me.lblCAL02REF4 = New System.Windows.Forms.Label()
        Me.lblN2VCOMPADC = New System.Windows.Forms.Label()
        Me.lblLIVEADCPCBTEMP = New System.Windows.Forms.Label()
        Me.lblLIVEADCPRESSURE = New System.Windows.Forms.Label()
        Me.lblLIVEADCCELLTEMP = New System.Windows.Forms.Label()
        Me.lblLIVEADCMAIP2 = New System.Windows.Forms.Label()
        Me.lblLIVEADCMAIP1 = New System.Windows.Forms.Label()
        Me.lblLIVEADC2 = New System.Windows.Forms.Label()
        Me.lblFIRMWARE = New System.Windows.Forms.Label()
        Me.lblVCOMP = New System.Windows.Forms.Label()
        Me.lblHRSOFOP = New System.Windows.Forms.Label()
        Me.lblTEMPOS = New System.Windows.Forms.Label()
        Me.lblLASTCALDATE = New System.Windows.Forms.Label()
        Me.lblMAOP220MA = New System.Windows.Forms.Label()
        Me.lblMAOP24MA = New System.Windows.Forms.Label()
        Me.lblMAOP120MA = New System.Windows.Forms.Label()
        Me.lblMAOP14MA = New System.Windows.Forms.Label()
        Me.lblMAIP220MA = New System.Windows.Forms.Label()
        Me.lblMAIP24MA = New System.Windows.Forms.Label()
        Me.lblMAIP120MA = New System.Windows.Forms.Label()
        Me.lblMAIP14MA = New System.Windows.Forms.Label()
        Me.lblLASTCALMETHOD = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblO2RANGESPAN = New System.Windows.Forms.Label()
        Me.lblO2RANGEZERO = New System.Windows.Forms.Label()
        Me.lblGASSPAN = New System.Windows.Forms.Label()
        Me.lblGASZERO = New System.Windows.Forms.Label()
        Me.lblBACKGCOMP = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnCOPY = New System.Windows.Forms.Button()
        Me.btnMODBUS = New System.Windows.Forms.Button()
        Me.lblHSRVARB = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(17, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 18)
        Me.Label1.TabIndex = 197
        Me.Label1.Text = "N2 Vcomp adc"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'btnCLOSE
        '
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(408, 581)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 22)
        Me.btnCLOSE.TabIndex = 202
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(17, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 18)
        Me.Label5.TabIndex = 205
        Me.Label5.Text = "BackG Vcomp adc"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(17, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 18)
        Me.Label9.TabIndex = 206
        Me.Label9.Text = "BackG zero"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(153, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 18)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "Value"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(247, 424)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 18)
        Me.Label6.TabIndex = 248
        Me.Label6.Text = "Cell Temp. s/p"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(17, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 18)
        Me.Label8.TabIndex = 247
        Me.Label8.Text = "BackG cal. value"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(17, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 18)
        Me.Label11.TabIndex = 246
        Me.Label11.Text = "BackG span"
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(329, 531)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 18)
        Me.Label18.TabIndex = 258
        Me.Label18.Text = "HSR var A"
        Me.Label18.UseCompatibleTextRendering = True
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(17, 234)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 18)
        Me.Label19.TabIndex = 254
        Me.Label19.Text = "PID deriv. term"
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(17, 215)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 18)
        Me.Label20.TabIndex = 253
        Me.Label20.Text = "PID int. term"
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(17, 196)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 18)
        Me.Label21.TabIndex = 252
        Me.Label21.Text = "PID prop. term"
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(17, 272)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(118, 18)
        Me.Label22.TabIndex = 265
        Me.Label22.Text = "Gain pot wiper code"
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(17, 253)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(129, 18)
        Me.Label23.TabIndex = 264
        Me.Label23.Text = "Bridge pot wiper code"
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(17, 462)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(63, 18)
        Me.Label28.TabIndex = 286
        Me.Label28.Text = "Cal. ADC 5"
        Me.Label28.UseCompatibleTextRendering = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(17, 443)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 18)
        Me.Label29.TabIndex = 282
        Me.Label29.Text = "Cal. ADC 4"
        Me.Label29.UseCompatibleTextRendering = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(17, 424)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 18)
        Me.Label30.TabIndex = 281
        Me.Label30.Text = "Cal. ADC 3"
        Me.Label30.UseCompatibleTextRendering = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(17, 405)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 18)
        Me.Label31.TabIndex = 280
        Me.Label31.Text = "Cal. ADC 2"
        Me.Label31.UseCompatibleTextRendering = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(17, 386)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 18)
        Me.Label32.TabIndex = 276
        Me.Label32.Text = "Cal. ADC 1"
        Me.Label32.UseCompatibleTextRendering = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(17, 367)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 18)
        Me.Label33.TabIndex = 275
        Me.Label33.Text = "Cal. ref 5"
        Me.Label33.UseCompatibleTextRendering = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Gray
        Me.Label34.Location = New System.Drawing.Point(17, 348)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(55, 18)
        Me.Label34.TabIndex = 274
        Me.Label34.Text = "Cal. ref 4"
        Me.Label34.UseCompatibleTextRendering = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(17, 329)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 18)
        Me.Label35.TabIndex = 270
        Me.Label35.Text = "Cal. ref 3"
        Me.Label35.UseCompatibleTextRendering = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Gray
        Me.Label36.Location = New System.Drawing.Point(17, 310)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 18)
        Me.Label36.TabIndex = 269
        Me.Label36.Text = "Cal. ref 2"
        Me.Label36.UseCompatibleTextRendering = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(17, 291)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 18)
        Me.Label37.TabIndex = 268
        Me.Label37.Text = "Cal. ref 1"
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(247, 215)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 18)
        Me.Label3.TabIndex = 309
        Me.Label3.Text = "mA o/p 2 20mA cal. pnt."
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(247, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 18)
        Me.Label4.TabIndex = 308
        Me.Label4.Text = "mA o/p 2 4mA cal. pnt."
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(247, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 18)
        Me.Label7.TabIndex = 304
        Me.Label7.Text = "mA o/p 1 20mA cal. pnt."
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(247, 158)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 18)
        Me.Label10.TabIndex = 303
        Me.Label10.Text = "mA o/p 1 4mA cal. pnt."
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(247, 139)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(139, 18)
        Me.Label12.TabIndex = 302
        Me.Label12.Text = "mA i/p 2 20mA cal. pnt."
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(247, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(132, 18)
        Me.Label13.TabIndex = 298
        Me.Label13.Text = "mA i/p 2 4mA cal. pnt."
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(247, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 18)
        Me.Label14.TabIndex = 297
        Me.Label14.Text = "mA i/p 1 20mA cal. pnt."
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(247, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 18)
        Me.Label16.TabIndex = 296
        Me.Label16.Text = "mA i/p 1 4mA cal. pnt."
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Gray
        Me.Label38.Location = New System.Drawing.Point(404, 59)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(36, 18)
        Me.Label38.TabIndex = 312
        Me.Label38.Text = "Value"
        Me.Label38.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(246, 272)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(86, 18)
        Me.Label24.TabIndex = 316
        Me.Label24.Text = "PCB temp. o/s"
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(247, 234)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 18)
        Me.Label26.TabIndex = 313
        Me.Label26.Text = "Last cal. date"
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Gray
        Me.Label40.Location = New System.Drawing.Point(72, 550)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(117, 18)
        Me.Label40.TabIndex = 335
        Me.Label40.Text = "Live ADC PCB temp."
        Me.Label40.UseCompatibleTextRendering = True
        Me.Label40.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(72, 531)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(107, 18)
        Me.Label41.TabIndex = 332
        Me.Label41.Text = "Live ADC pressure"
        Me.Label41.UseCompatibleTextRendering = True
        Me.Label41.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(246, 405)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(114, 18)
        Me.Label42.TabIndex = 331
        Me.Label42.Text = "Live ADC cell temp."
        Me.Label42.UseCompatibleTextRendering = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gray
        Me.Label43.Location = New System.Drawing.Point(246, 386)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(107, 18)
        Me.Label43.TabIndex = 327
        Me.Label43.Text = "Live ADC mA i/p 2"
        Me.Label43.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(246, 367)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(107, 18)
        Me.Label44.TabIndex = 326
        Me.Label44.Text = "Live ADC mA i/p 1"
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Gray
        Me.Label45.Location = New System.Drawing.Point(246, 348)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 18)
        Me.Label45.TabIndex = 325
        Me.Label45.Text = "Live ADC"
        Me.Label45.UseCompatibleTextRendering = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(246, 329)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(58, 18)
        Me.Label46.TabIndex = 321
        Me.Label46.Text = "Firmware"
        Me.Label46.UseCompatibleTextRendering = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Gray
        Me.Label47.Location = New System.Drawing.Point(246, 310)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 18)
        Me.Label47.TabIndex = 320
        Me.Label47.Text = "V comp"
        Me.Label47.UseCompatibleTextRendering = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Gray
        Me.Label48.Location = New System.Drawing.Point(246, 291)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(111, 18)
        Me.Label48.TabIndex = 319
        Me.Label48.Text = "Hours of operation"
        Me.Label48.UseCompatibleTextRendering = True
        '
        'lblBACKGVCOMPADC
        '
        Me.lblBACKGVCOMPADC.BackColor = System.Drawing.Color.LightGray
        Me.lblBACKGVCOMPADC.ForeColor = System.Drawing.Color.Gray
        Me.lblBACKGVCOMPADC.Location = New System.Drawing.Point(150, 79)
        Me.lblBACKGVCOMPADC.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBACKGVCOMPADC.Name = "lblBACKGVCOMPADC"
        Me.lblBACKGVCOMPADC.Size = New System.Drawing.Size(82, 18)
        Me.lblBACKGVCOMPADC.TabIndex = 341
        Me.lblBACKGVCOMPADC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBACKGZERO
        '
        Me.lblBACKGZERO.BackColor = System.Drawing.Color.LightGray
        Me.lblBACKGZERO.ForeColor = System.Drawing.Color.Gray
        Me.lblBACKGZERO.Location = New System.Drawing.Point(150, 155)
        Me.lblBACKGZERO.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBACKGZERO.Name = "lblBACKGZERO"
        Me.lblBACKGZERO.Size = New System.Drawing.Size(82, 18)
        Me.lblBACKGZERO.TabIndex = 342
        Me.lblBACKGZERO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBACKGCALVAL
        '
        Me.lblBACKGCALVAL.BackColor = System.Drawing.Color.LightGray
        Me.lblBACKGCALVAL.ForeColor = System.Drawing.Color.Gray
        Me.lblBACKGCALVAL.Location = New System.Drawing.Point(150, 136)
        Me.lblBACKGCALVAL.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBACKGCALVAL.Name = "lblBACKGCALVAL"
        Me.lblBACKGCALVAL.Size = New System.Drawing.Size(82, 18)
        Me.lblBACKGCALVAL.TabIndex = 344
        Me.lblBACKGCALVAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBACKGSPAN
        '
        Me.lblBACKGSPAN.BackColor = System.Drawing.Color.LightGray
        Me.lblBACKGSPAN.ForeColor = System.Drawing.Color.Gray
        Me.lblBACKGSPAN.Location = New System.Drawing.Point(150, 117)
        Me.lblBACKGSPAN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBACKGSPAN.Name = "lblBACKGSPAN"
        Me.lblBACKGSPAN.Size = New System.Drawing.Size(82, 18)
        Me.lblBACKGSPAN.TabIndex = 343
        Me.lblBACKGSPAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPIDDERIV
        '
        Me.lblPIDDERIV.BackColor = System.Drawing.Color.LightGray
        Me.lblPIDDERIV.ForeColor = System.Drawing.Color.Gray
        Me.lblPIDDERIV.Location = New System.Drawing.Point(150, 231)
        Me.lblPIDDERIV.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPIDDERIV.Name = "lblPIDDERIV"
        Me.lblPIDDERIV.Size = New System.Drawing.Size(82, 18)
        Me.lblPIDDERIV.TabIndex = 348
        Me.lblPIDDERIV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPIDINT
        '
        Me.lblPIDINT.BackColor = System.Drawing.Color.LightGray
        Me.lblPIDINT.ForeColor = System.Drawing.Color.Gray
        Me.lblPIDINT.Location = New System.Drawing.Point(150, 212)
        Me.lblPIDINT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPIDINT.Name = "lblPIDINT"
        Me.lblPIDINT.Size = New System.Drawing.Size(82, 18)
        Me.lblPIDINT.TabIndex = 347
        Me.lblPIDINT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPIDPROP
        '
        Me.lblPIDPROP.BackColor = System.Drawing.Color.LightGray
        Me.lblPIDPROP.ForeColor = System.Drawing.Color.Gray
        Me.lblPIDPROP.Location = New System.Drawing.Point(150, 193)
        Me.lblPIDPROP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPIDPROP.Name = "lblPIDPROP"
        Me.lblPIDPROP.Size = New System.Drawing.Size(82, 18)
        Me.lblPIDPROP.TabIndex = 346
        Me.lblPIDPROP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCELLTSP
        '
        Me.lblCELLTSP.BackColor = System.Drawing.Color.LightGray
        Me.lblCELLTSP.ForeColor = System.Drawing.Color.Gray
        Me.lblCELLTSP.Location = New System.Drawing.Point(401, 421)
        Me.lblCELLTSP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCELLTSP.Name = "lblCELLTSP"
        Me.lblCELLTSP.Size = New System.Drawing.Size(82, 18)
        Me.lblCELLTSP.TabIndex = 345
        Me.lblCELLTSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02REF3
        '
        Me.lblCAL02REF3.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02REF3.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02REF3.Location = New System.Drawing.Point(150, 326)
        Me.lblCAL02REF3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02REF3.Name = "lblCAL02REF3"
        Me.lblCAL02REF3.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02REF3.TabIndex = 356
        Me.lblCAL02REF3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02REF2
        '
        Me.lblCAL02REF2.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02REF2.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02REF2.Location = New System.Drawing.Point(150, 307)
        Me.lblCAL02REF2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02REF2.Name = "lblCAL02REF2"
        Me.lblCAL02REF2.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02REF2.TabIndex = 355
        Me.lblCAL02REF2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02REF1
        '
        Me.lblCAL02REF1.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02REF1.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02REF1.Location = New System.Drawing.Point(150, 288)
        Me.lblCAL02REF1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02REF1.Name = "lblCAL02REF1"
        Me.lblCAL02REF1.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02REF1.TabIndex = 354
        Me.lblCAL02REF1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGAINPOTWIPERVAL
        '
        Me.lblGAINPOTWIPERVAL.BackColor = System.Drawing.Color.LightGray
        Me.lblGAINPOTWIPERVAL.ForeColor = System.Drawing.Color.Gray
        Me.lblGAINPOTWIPERVAL.Location = New System.Drawing.Point(150, 269)
        Me.lblGAINPOTWIPERVAL.Margin = New System.Windows.Forms.Padding(3)
        Me.lblGAINPOTWIPERVAL.Name = "lblGAINPOTWIPERVAL"
        Me.lblGAINPOTWIPERVAL.Size = New System.Drawing.Size(82, 18)
        Me.lblGAINPOTWIPERVAL.TabIndex = 353
        Me.lblGAINPOTWIPERVAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBRIDGEPOTWIPERVAL
        '
        Me.lblBRIDGEPOTWIPERVAL.BackColor = System.Drawing.Color.LightGray
        Me.lblBRIDGEPOTWIPERVAL.ForeColor = System.Drawing.Color.Gray
        Me.lblBRIDGEPOTWIPERVAL.Location = New System.Drawing.Point(150, 250)
        Me.lblBRIDGEPOTWIPERVAL.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBRIDGEPOTWIPERVAL.Name = "lblBRIDGEPOTWIPERVAL"
        Me.lblBRIDGEPOTWIPERVAL.Size = New System.Drawing.Size(82, 18)
        Me.lblBRIDGEPOTWIPERVAL.TabIndex = 352
        Me.lblBRIDGEPOTWIPERVAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHSRVAR1
        '
        Me.lblHSRVAR1.BackColor = System.Drawing.Color.LightGray
        Me.lblHSRVAR1.ForeColor = System.Drawing.Color.Gray
        Me.lblHSRVAR1.Location = New System.Drawing.Point(483, 528)
        Me.lblHSRVAR1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHSRVAR1.Name = "lblHSRVAR1"
        Me.lblHSRVAR1.Size = New System.Drawing.Size(82, 18)
        Me.lblHSRVAR1.TabIndex = 349
        Me.lblHSRVAR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHSRVAR1.Visible = False
        '
        'lblCAL02ADC5
        '
        Me.lblCAL02ADC5.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02ADC5.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02ADC5.Location = New System.Drawing.Point(150, 459)
        Me.lblCAL02ADC5.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02ADC5.Name = "lblCAL02ADC5"
        Me.lblCAL02ADC5.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02ADC5.TabIndex = 363
        Me.lblCAL02ADC5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02ADC4
        '
        Me.lblCAL02ADC4.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02ADC4.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02ADC4.Location = New System.Drawing.Point(150, 440)
        Me.lblCAL02ADC4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02ADC4.Name = "lblCAL02ADC4"
        Me.lblCAL02ADC4.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02ADC4.TabIndex = 362
        Me.lblCAL02ADC4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02ADC3
        '
        Me.lblCAL02ADC3.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02ADC3.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02ADC3.Location = New System.Drawing.Point(150, 421)
        Me.lblCAL02ADC3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02ADC3.Name = "lblCAL02ADC3"
        Me.lblCAL02ADC3.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02ADC3.TabIndex = 361
        Me.lblCAL02ADC3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02ADC2
        '
        Me.lblCAL02ADC2.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02ADC2.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02ADC2.Location = New System.Drawing.Point(150, 402)
        Me.lblCAL02ADC2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02ADC2.Name = "lblCAL02ADC2"
        Me.lblCAL02ADC2.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02ADC2.TabIndex = 360
        Me.lblCAL02ADC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02ADC1
        '
        Me.lblCAL02ADC1.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02ADC1.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02ADC1.Location = New System.Drawing.Point(150, 383)
        Me.lblCAL02ADC1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02ADC1.Name = "lblCAL02ADC1"
        Me.lblCAL02ADC1.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02ADC1.TabIndex = 359
        Me.lblCAL02ADC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02REF5
        '
        Me.lblCAL02REF5.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02REF5.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02REF5.Location = New System.Drawing.Point(150, 364)
        Me.lblCAL02REF5.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02REF5.Name = "lblCAL02REF5"
        Me.lblCAL02REF5.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02REF5.TabIndex = 358
        Me.lblCAL02REF5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCAL02REF4
        '
        Me.lblCAL02REF4.BackColor = System.Drawing.Color.LightGray
        Me.lblCAL02REF4.ForeColor = System.Drawing.Color.Gray
        Me.lblCAL02REF4.Location = New System.Drawing.Point(150, 345)
        Me.lblCAL02REF4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCAL02REF4.Name = "lblCAL02REF4"
        Me.lblCAL02REF4.Size = New System.Drawing.Size(82, 18)
        Me.lblCAL02REF4.TabIndex = 357
        Me.lblCAL02REF4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN2VCOMPADC
        '
        Me.lblN2VCOMPADC.BackColor = System.Drawing.Color.LightGray
        Me.lblN2VCOMPADC.ForeColor = System.Drawing.Color.Gray
        Me.lblN2VCOMPADC.Location = New System.Drawing.Point(150, 98)
        Me.lblN2VCOMPADC.Margin = New System.Windows.Forms.Padding(3)
        Me.lblN2VCOMPADC.Name = "lblN2VCOMPADC"
        Me.lblN2VCOMPADC.Size = New System.Drawing.Size(82, 18)
        Me.lblN2VCOMPADC.TabIndex = 386
        Me.lblN2VCOMPADC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLIVEADCPCBTEMP
        '
        Me.lblLIVEADCPCBTEMP.BackColor = System.Drawing.Color.LightGray
        Me.lblLIVEADCPCBTEMP.ForeColor = System.Drawing.Color.Gray
        Me.lblLIVEADCPCBTEMP.Location = New System.Drawing.Point(227, 547)
        Me.lblLIVEADCPCBTEMP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLIVEADCPCBTEMP.Name = "lblLIVEADCPCBTEMP"
        Me.lblLIVEADCPCBTEMP.Size = New System.Drawing.Size(82, 18)
        Me.lblLIVEADCPCBTEMP.TabIndex = 383
        Me.lblLIVEADCPCBTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLIVEADCPCBTEMP.Visible = False
        '
        'lblLIVEADCPRESSURE
        '
        Me.lblLIVEADCPRESSURE.BackColor = System.Drawing.Color.LightGray
        Me.lblLIVEADCPRESSURE.ForeColor = System.Drawing.Color.Gray
        Me.lblLIVEADCPRESSURE.Location = New System.Drawing.Point(227, 528)
        Me.lblLIVEADCPRESSURE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLIVEADCPRESSURE.Name = "lblLIVEADCPRESSURE"
        Me.lblLIVEADCPRESSURE.Size = New System.Drawing.Size(82, 18)
        Me.lblLIVEADCPRESSURE.TabIndex = 382
        Me.lblLIVEADCPRESSURE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLIVEADCPRESSURE.Visible = False
        '
        'lblLIVEADCCELLTEMP
        '
        Me.lblLIVEADCCELLTEMP.BackColor = System.Drawing.Color.LightGray
        Me.lblLIVEADCCELLTEMP.ForeColor = System.Drawing.Color.Gray
        Me.lblLIVEADCCELLTEMP.Location = New System.Drawing.Point(401, 402)
        Me.lblLIVEADCCELLTEMP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLIVEADCCELLTEMP.Name = "lblLIVEADCCELLTEMP"
        Me.lblLIVEADCCELLTEMP.Size = New System.Drawing.Size(82, 18)
        Me.lblLIVEADCCELLTEMP.TabIndex = 381
        Me.lblLIVEADCCELLTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLIVEADCMAIP2
        '
        Me.lblLIVEADCMAIP2.BackColor = System.Drawing.Color.LightGray
        Me.lblLIVEADCMAIP2.ForeColor = System.Drawing.Color.Gray
        Me.lblLIVEADCMAIP2.Location = New System.Drawing.Point(401, 383)
        Me.lblLIVEADCMAIP2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLIVEADCMAIP2.Name = "lblLIVEADCMAIP2"
        Me.lblLIVEADCMAIP2.Size = New System.Drawing.Size(82, 18)
        Me.lblLIVEADCMAIP2.TabIndex = 380
        Me.lblLIVEADCMAIP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLIVEADCMAIP1
        '
        Me.lblLIVEADCMAIP1.BackColor = System.Drawing.Color.LightGray
        Me.lblLIVEADCMAIP1.ForeColor = System.Drawing.Color.Gray
        Me.lblLIVEADCMAIP1.Location = New System.Drawing.Point(401, 364)
        Me.lblLIVEADCMAIP1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLIVEADCMAIP1.Name = "lblLIVEADCMAIP1"
        Me.lblLIVEADCMAIP1.Size = New System.Drawing.Size(82, 18)
        Me.lblLIVEADCMAIP1.TabIndex = 379
        Me.lblLIVEADCMAIP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLIVEADC2
        '
        Me.lblLIVEADC2.BackColor = System.Drawing.Color.LightGray
        Me.lblLIVEADC2.ForeColor = System.Drawing.Color.Gray
        Me.lblLIVEADC2.Location = New System.Drawing.Point(401, 345)
        Me.lblLIVEADC2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLIVEADC2.Name = "lblLIVEADC2"
        Me.lblLIVEADC2.Size = New System.Drawing.Size(82, 18)
        Me.lblLIVEADC2.TabIndex = 378
        Me.lblLIVEADC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFIRMWARE
        '
        Me.lblFIRMWARE.BackColor = System.Drawing.Color.LightGray
        Me.lblFIRMWARE.ForeColor = System.Drawing.Color.Gray
        Me.lblFIRMWARE.Location = New System.Drawing.Point(401, 326)
        Me.lblFIRMWARE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblFIRMWARE.Name = "lblFIRMWARE"
        Me.lblFIRMWARE.Size = New System.Drawing.Size(82, 18)
        Me.lblFIRMWARE.TabIndex = 377
        Me.lblFIRMWARE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVCOMP
        '
        Me.lblVCOMP.BackColor = System.Drawing.Color.LightGray
        Me.lblVCOMP.ForeColor = System.Drawing.Color.Gray
        Me.lblVCOMP.Location = New System.Drawing.Point(401, 307)
        Me.lblVCOMP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVCOMP.Name = "lblVCOMP"
        Me.lblVCOMP.Size = New System.Drawing.Size(82, 18)
        Me.lblVCOMP.TabIndex = 376
        Me.lblVCOMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHRSOFOP
        '
        Me.lblHRSOFOP.BackColor = System.Drawing.Color.LightGray
        Me.lblHRSOFOP.ForeColor = System.Drawing.Color.Gray
        Me.lblHRSOFOP.Location = New System.Drawing.Point(401, 288)
        Me.lblHRSOFOP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHRSOFOP.Name = "lblHRSOFOP"
        Me.lblHRSOFOP.Size = New System.Drawing.Size(82, 18)
        Me.lblHRSOFOP.TabIndex = 375
        Me.lblHRSOFOP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTEMPOS
        '
        Me.lblTEMPOS.BackColor = System.Drawing.Color.LightGray
        Me.lblTEMPOS.ForeColor = System.Drawing.Color.Gray
        Me.lblTEMPOS.Location = New System.Drawing.Point(401, 269)
        Me.lblTEMPOS.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTEMPOS.Name = "lblTEMPOS"
        Me.lblTEMPOS.Size = New System.Drawing.Size(82, 18)
        Me.lblTEMPOS.TabIndex = 374
        Me.lblTEMPOS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLASTCALDATE
        '
        Me.lblLASTCALDATE.BackColor = System.Drawing.Color.LightGray
        Me.lblLASTCALDATE.ForeColor = System.Drawing.Color.Gray
        Me.lblLASTCALDATE.Location = New System.Drawing.Point(401, 231)
        Me.lblLASTCALDATE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLASTCALDATE.Name = "lblLASTCALDATE"
        Me.lblLASTCALDATE.Size = New System.Drawing.Size(82, 18)
        Me.lblLASTCALDATE.TabIndex = 372
        Me.lblLASTCALDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAOP220MA
        '
        Me.lblMAOP220MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAOP220MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAOP220MA.Location = New System.Drawing.Point(401, 212)
        Me.lblMAOP220MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAOP220MA.Name = "lblMAOP220MA"
        Me.lblMAOP220MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAOP220MA.TabIndex = 371
        Me.lblMAOP220MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAOP24MA
        '
        Me.lblMAOP24MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAOP24MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAOP24MA.Location = New System.Drawing.Point(401, 193)
        Me.lblMAOP24MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAOP24MA.Name = "lblMAOP24MA"
        Me.lblMAOP24MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAOP24MA.TabIndex = 370
        Me.lblMAOP24MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAOP120MA
        '
        Me.lblMAOP120MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAOP120MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAOP120MA.Location = New System.Drawing.Point(401, 174)
        Me.lblMAOP120MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAOP120MA.Name = "lblMAOP120MA"
        Me.lblMAOP120MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAOP120MA.TabIndex = 369
        Me.lblMAOP120MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAOP14MA
        '
        Me.lblMAOP14MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAOP14MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAOP14MA.Location = New System.Drawing.Point(401, 155)
        Me.lblMAOP14MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAOP14MA.Name = "lblMAOP14MA"
        Me.lblMAOP14MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAOP14MA.TabIndex = 368
        Me.lblMAOP14MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAIP220MA
        '
        Me.lblMAIP220MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAIP220MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAIP220MA.Location = New System.Drawing.Point(401, 136)
        Me.lblMAIP220MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAIP220MA.Name = "lblMAIP220MA"
        Me.lblMAIP220MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAIP220MA.TabIndex = 367
        Me.lblMAIP220MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAIP24MA
        '
        Me.lblMAIP24MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAIP24MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAIP24MA.Location = New System.Drawing.Point(401, 117)
        Me.lblMAIP24MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAIP24MA.Name = "lblMAIP24MA"
        Me.lblMAIP24MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAIP24MA.TabIndex = 366
        Me.lblMAIP24MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAIP120MA
        '
        Me.lblMAIP120MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAIP120MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAIP120MA.Location = New System.Drawing.Point(401, 98)
        Me.lblMAIP120MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAIP120MA.Name = "lblMAIP120MA"
        Me.lblMAIP120MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAIP120MA.TabIndex = 365
        Me.lblMAIP120MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMAIP14MA
        '
        Me.lblMAIP14MA.BackColor = System.Drawing.Color.LightGray
        Me.lblMAIP14MA.ForeColor = System.Drawing.Color.Gray
        Me.lblMAIP14MA.Location = New System.Drawing.Point(401, 79)
        Me.lblMAIP14MA.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMAIP14MA.Name = "lblMAIP14MA"
        Me.lblMAIP14MA.Size = New System.Drawing.Size(82, 18)
        Me.lblMAIP14MA.TabIndex = 364
        Me.lblMAIP14MA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLASTCALMETHOD
        '
        Me.lblLASTCALMETHOD.BackColor = System.Drawing.Color.LightGray
        Me.lblLASTCALMETHOD.ForeColor = System.Drawing.Color.Gray
        Me.lblLASTCALMETHOD.Location = New System.Drawing.Point(401, 250)
        Me.lblLASTCALMETHOD.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLASTCALMETHOD.Name = "lblLASTCALMETHOD"
        Me.lblLASTCALMETHOD.Size = New System.Drawing.Size(82, 18)
        Me.lblLASTCALMETHOD.TabIndex = 388
        Me.lblLASTCALMETHOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(246, 253)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 18)
        Me.Label27.TabIndex = 387
        Me.Label27.Text = "Last cal. method"
        Me.Label27.UseCompatibleTextRendering = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(327, 580)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 389
        Me.Button1.Text = "Help"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lblO2RANGESPAN
        '
        Me.lblO2RANGESPAN.BackColor = System.Drawing.Color.LightGray
        Me.lblO2RANGESPAN.ForeColor = System.Drawing.Color.Gray
        Me.lblO2RANGESPAN.Location = New System.Drawing.Point(150, 497)
        Me.lblO2RANGESPAN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblO2RANGESPAN.Name = "lblO2RANGESPAN"
        Me.lblO2RANGESPAN.Size = New System.Drawing.Size(82, 18)
        Me.lblO2RANGESPAN.TabIndex = 393
        Me.lblO2RANGESPAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblO2RANGEZERO
        '
        Me.lblO2RANGEZERO.BackColor = System.Drawing.Color.LightGray
        Me.lblO2RANGEZERO.ForeColor = System.Drawing.Color.Gray
        Me.lblO2RANGEZERO.Location = New System.Drawing.Point(150, 478)
        Me.lblO2RANGEZERO.Margin = New System.Windows.Forms.Padding(3)
        Me.lblO2RANGEZERO.Name = "lblO2RANGEZERO"
        Me.lblO2RANGEZERO.Size = New System.Drawing.Size(82, 18)
        Me.lblO2RANGEZERO.TabIndex = 392
        Me.lblO2RANGEZERO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGASSPAN
        '
        Me.lblGASSPAN.AutoSize = True
        Me.lblGASSPAN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGASSPAN.ForeColor = System.Drawing.Color.Gray
        Me.lblGASSPAN.Location = New System.Drawing.Point(17, 500)
        Me.lblGASSPAN.Name = "lblGASSPAN"
        Me.lblGASSPAN.Size = New System.Drawing.Size(87, 18)
        Me.lblGASSPAN.TabIndex = 391
        Me.lblGASSPAN.Text = "O2 range span"
        Me.lblGASSPAN.UseCompatibleTextRendering = True
        '
        'lblGASZERO
        '
        Me.lblGASZERO.AutoSize = True
        Me.lblGASZERO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGASZERO.ForeColor = System.Drawing.Color.Gray
        Me.lblGASZERO.Location = New System.Drawing.Point(17, 481)
        Me.lblGASZERO.Name = "lblGASZERO"
        Me.lblGASZERO.Size = New System.Drawing.Size(84, 18)
        Me.lblGASZERO.TabIndex = 390
        Me.lblGASZERO.Text = "O2 range zero"
        Me.lblGASZERO.UseCompatibleTextRendering = True
        '
        'lblBACKGCOMP
        '
        Me.lblBACKGCOMP.BackColor = System.Drawing.Color.LightGray
        Me.lblBACKGCOMP.ForeColor = System.Drawing.Color.Gray
        Me.lblBACKGCOMP.Location = New System.Drawing.Point(150, 174)
        Me.lblBACKGCOMP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBACKGCOMP.Name = "lblBACKGCOMP"
        Me.lblBACKGCOMP.Size = New System.Drawing.Size(82, 18)
        Me.lblBACKGCOMP.TabIndex = 395
        Me.lblBACKGCOMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Gray
        Me.Label39.Location = New System.Drawing.Point(17, 177)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(74, 18)
        Me.Label39.TabIndex = 394
        Me.Label39.Text = "BackG comp"
        Me.Label39.UseCompatibleTextRendering = True
        '
        'btnCOPY
        '
        Me.btnCOPY.BackColor = System.Drawing.Color.LightGray
        Me.btnCOPY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCOPY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCOPY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCOPY.Location = New System.Drawing.Point(98, 580)
        Me.btnCOPY.Name = "btnCOPY"
        Me.btnCOPY.Size = New System.Drawing.Size(194, 23)
        Me.btnCOPY.TabIndex = 396
        Me.btnCOPY.Text = "Copy to clipboard (as bitmap)"
        Me.btnCOPY.UseVisualStyleBackColor = False
        '
        'btnMODBUS
        '
        Me.btnMODBUS.BackColor = System.Drawing.Color.LightGray
        Me.btnMODBUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMODBUS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMODBUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMODBUS.Location = New System.Drawing.Point(17, 580)
        Me.btnMODBUS.Name = "btnMODBUS"
        Me.btnMODBUS.Size = New System.Drawing.Size(75, 23)
        Me.btnMODBUS.TabIndex = 397
        Me.btnMODBUS.Text = "modBUS"
        Me.btnMODBUS.UseVisualStyleBackColor = False
        '
        'lblHSRVARB
        '
        Me.lblHSRVARB.BackColor = System.Drawing.Color.LightGray
        Me.lblHSRVARB.ForeColor = System.Drawing.Color.Gray
        Me.lblHSRVARB.Location = New System.Drawing.Point(483, 547)
        Me.lblHSRVARB.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHSRVARB.Name = "lblHSRVARB"
        Me.lblHSRVARB.Size = New System.Drawing.Size(82, 18)
        Me.lblHSRVARB.TabIndex = 399
        Me.lblHSRVARB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHSRVARB.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(329, 550)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(61, 18)
        Me.Label51.TabIndex = 398
        Me.Label51.Text = "HSR var B"
        Me.Label51.UseCompatibleTextRendering = True
        Me.Label51.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.DarkGray
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(0, 30)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3, 3, 3, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(3)
        Me.Label15.Size = New System.Drawing.Size(500, 5)
        Me.Label15.TabIndex = 401
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(500, 30)
        Me.Label17.TabIndex = 400
        Me.Label17.Text = "Read-only parameters"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmREADONLYPARAMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(500, 615)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblHSRVARB)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.btnMODBUS)
        Me.Controls.Add(Me.btnCOPY)
        Me.Controls.Add(Me.lblBACKGCOMP)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.lblO2RANGESPAN)
        Me.Controls.Add(Me.lblO2RANGEZERO)
        Me.Controls.Add(Me.lblGASSPAN)
        Me.Controls.Add(Me.lblGASZERO)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblLASTCALMETHOD)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.lblN2VCOMPADC)
        Me.Controls.Add(Me.lblLIVEADCPCBTEMP)
        Me.Controls.Add(Me.lblLIVEADCPRESSURE)
        Me.Controls.Add(Me.lblLIVEADCCELLTEMP)
        Me.Controls.Add(Me.lblLIVEADCMAIP2)
        Me.Controls.Add(Me.lblLIVEADCMAIP1)
        Me.Controls.Add(Me.lblLIVEADC2)
        Me.Controls.Add(Me.lblFIRMWARE)
        Me.Controls.Add(Me.lblVCOMP)
        Me.Controls.Add(Me.lblHRSOFOP)
        Me.Controls.Add(Me.lblTEMPOS)
        Me.Controls.Add(Me.lblLASTCALDATE)
        Me.Controls.Add(Me.lblMAOP220MA)
        Me.Controls.Add(Me.lblMAOP24MA)
        Me.Controls.Add(Me.lblMAOP120MA)
        Me.Controls.Add(Me.lblMAOP14MA)
        Me.Controls.Add(Me.lblMAIP220MA)
        Me.Controls.Add(Me.lblMAIP24MA)
        Me.Controls.Add(Me.lblMAIP120MA)
        Me.Controls.Add(Me.lblMAIP14MA)
        Me.Controls.Add(Me.lblCAL02ADC5)
        Me.Controls.Add(Me.lblCAL02ADC4)
        Me.Controls.Add(Me.lblCAL02ADC3)
        Me.Controls.Add(Me.lblCAL02ADC2)
        Me.Controls.Add(Me.lblCAL02ADC1)
        Me.Controls.Add(Me.lblCAL02REF5)
        Me.Controls.Add(Me.lblCAL02REF4)
        Me.Controls.Add(Me.lblCAL02REF3)
        Me.Controls.Add(Me.lblCAL02REF2)
        Me.Controls.Add(Me.lblCAL02REF1)
        Me.Controls.Add(Me.lblGAINPOTWIPERVAL)
        Me.Controls.Add(Me.lblBRIDGEPOTWIPERVAL)
        Me.Controls.Add(Me.lblHSRVAR1)
        Me.Controls.Add(Me.lblPIDDERIV)
        Me.Controls.Add(Me.lblPIDINT)
        Me.Controls.Add(Me.lblPIDPROP)
        Me.Controls.Add(Me.lblCELLTSP)
        Me.Controls.Add(Me.lblBACKGCALVAL)
        Me.Controls.Add(Me.lblBACKGSPAN)
        Me.Controls.Add(Me.lblBACKGZERO)
        Me.Controls.Add(Me.lblBACKGVCOMPADC)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmREADONLYPARAMS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XTC 601 Application Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lblBACKGVCOMPADC As System.Windows.Forms.Label
    Friend WithEvents lblBACKGZERO As System.Windows.Forms.Label
    Friend WithEvents lblBACKGCALVAL As System.Windows.Forms.Label
    Friend WithEvents lblBACKGSPAN As System.Windows.Forms.Label
    Friend WithEvents lblPIDDERIV As System.Windows.Forms.Label
    Friend WithEvents lblPIDINT As System.Windows.Forms.Label
    Friend WithEvents lblPIDPROP As System.Windows.Forms.Label
    Friend WithEvents lblCELLTSP As System.Windows.Forms.Label
    Friend WithEvents lblCAL02REF3 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02REF2 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02REF1 As System.Windows.Forms.Label
    Friend WithEvents lblGAINPOTWIPERVAL As System.Windows.Forms.Label
    Friend WithEvents lblBRIDGEPOTWIPERVAL As System.Windows.Forms.Label
    Friend WithEvents lblHSRVAR1 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02ADC5 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02ADC4 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02ADC3 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02ADC2 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02ADC1 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02REF5 As System.Windows.Forms.Label
    Friend WithEvents lblCAL02REF4 As System.Windows.Forms.Label
    Friend WithEvents lblN2VCOMPADC As System.Windows.Forms.Label
    Friend WithEvents lblLIVEADCPCBTEMP As System.Windows.Forms.Label
    Friend WithEvents lblLIVEADCPRESSURE As System.Windows.Forms.Label
    Friend WithEvents lblLIVEADCCELLTEMP As System.Windows.Forms.Label
    Friend WithEvents lblLIVEADCMAIP2 As System.Windows.Forms.Label
    Friend WithEvents lblLIVEADCMAIP1 As System.Windows.Forms.Label
    Friend WithEvents lblLIVEADC2 As System.Windows.Forms.Label
    Friend WithEvents lblFIRMWARE As System.Windows.Forms.Label
    Friend WithEvents lblVCOMP As System.Windows.Forms.Label
    Friend WithEvents lblHRSOFOP As System.Windows.Forms.Label
    Friend WithEvents lblTEMPOS As System.Windows.Forms.Label
    Friend WithEvents lblLASTCALDATE As System.Windows.Forms.Label
    Friend WithEvents lblMAOP220MA As System.Windows.Forms.Label
    Friend WithEvents lblMAOP24MA As System.Windows.Forms.Label
    Friend WithEvents lblMAOP120MA As System.Windows.Forms.Label
    Friend WithEvents lblMAOP14MA As System.Windows.Forms.Label
    Friend WithEvents lblMAIP220MA As System.Windows.Forms.Label
    Friend WithEvents lblMAIP24MA As System.Windows.Forms.Label
    Friend WithEvents lblMAIP120MA As System.Windows.Forms.Label
    Friend WithEvents lblMAIP14MA As System.Windows.Forms.Label
    Friend WithEvents lblLASTCALMETHOD As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Protected WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblO2RANGESPAN As System.Windows.Forms.Label
    Friend WithEvents lblO2RANGEZERO As System.Windows.Forms.Label
    Friend WithEvents lblGASSPAN As System.Windows.Forms.Label
    Friend WithEvents lblGASZERO As System.Windows.Forms.Label
    Friend WithEvents lblBACKGCOMP As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Protected WithEvents btnCOPY As System.Windows.Forms.Button
    Protected WithEvents btnMODBUS As System.Windows.Forms.Button
    Friend WithEvents lblHSRVARB As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
