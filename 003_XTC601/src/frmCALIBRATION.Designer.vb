<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCALIBRATION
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblREF1 = New System.Windows.Forms.Label()
        Me.lblACT1 = New System.Windows.Forms.Label()
        Me.lblREF2 = New System.Windows.Forms.Label()
        Me.lblACT2 = New System.Windows.Forms.Label()
        Me.lblLIVEO2 = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 30)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Field calibration"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkGray
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Location = New System.Drawing.Point(0, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 5)
        Me.Label3.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(130, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Reference"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Actual"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Point 1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Point 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Live gas value"
        '
        'lblREF1
        '
        Me.lblREF1.BackColor = System.Drawing.Color.LightGray
        Me.lblREF1.Location = New System.Drawing.Point(130, 66)
        Me.lblREF1.Name = "lblREF1"
        Me.lblREF1.Size = New System.Drawing.Size(70, 17)
        Me.lblREF1.TabIndex = 7
        Me.lblREF1.Text = "-.-"
        Me.lblREF1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblACT1
        '
        Me.lblACT1.BackColor = System.Drawing.Color.LightGray
        Me.lblACT1.Location = New System.Drawing.Point(210, 66)
        Me.lblACT1.Name = "lblACT1"
        Me.lblACT1.Size = New System.Drawing.Size(70, 17)
        Me.lblACT1.TabIndex = 8
        Me.lblACT1.Text = "-.-"
        Me.lblACT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblREF2
        '
        Me.lblREF2.BackColor = System.Drawing.Color.LightGray
        Me.lblREF2.Location = New System.Drawing.Point(130, 91)
        Me.lblREF2.Name = "lblREF2"
        Me.lblREF2.Size = New System.Drawing.Size(70, 17)
        Me.lblREF2.TabIndex = 9
        Me.lblREF2.Text = "-.-"
        Me.lblREF2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblACT2
        '
        Me.lblACT2.BackColor = System.Drawing.Color.LightGray
        Me.lblACT2.Location = New System.Drawing.Point(210, 91)
        Me.lblACT2.Name = "lblACT2"
        Me.lblACT2.Size = New System.Drawing.Size(70, 17)
        Me.lblACT2.TabIndex = 10
        Me.lblACT2.Text = "-.-"
        Me.lblACT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLIVEO2
        '
        Me.lblLIVEO2.BackColor = System.Drawing.Color.LightGray
        Me.lblLIVEO2.Location = New System.Drawing.Point(210, 126)
        Me.lblLIVEO2.Name = "lblLIVEO2"
        Me.lblLIVEO2.Size = New System.Drawing.Size(70, 17)
        Me.lblLIVEO2.TabIndex = 11
        Me.lblLIVEO2.Text = "-.-"
        Me.lblLIVEO2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCLOSE
        '
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Location = New System.Drawing.Point(197, 165)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(83, 23)
        Me.btnCLOSE.TabIndex = 12
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'frmCALIBRATION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(300, 215)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.lblLIVEO2)
        Me.Controls.Add(Me.lblACT2)
        Me.Controls.Add(Me.lblREF2)
        Me.Controls.Add(Me.lblACT1)
        Me.Controls.Add(Me.lblREF1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCALIBRATION"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XTC 601 Application Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblREF1 As System.Windows.Forms.Label
    Friend WithEvents lblACT1 As System.Windows.Forms.Label
    Friend WithEvents lblREF2 As System.Windows.Forms.Label
    Friend WithEvents lblACT2 As System.Windows.Forms.Label
    Friend WithEvents lblLIVEO2 As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
End Class
