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

    ''' <summary>
    ''' Both flags start as False. Being Public fields, they can be read or changed by any code that
    ''' holds this form.
    ''' </summary>
    Public ParamWindowLoaded As Boolean
    Public SetDefaultsPending As Boolean

End Class
