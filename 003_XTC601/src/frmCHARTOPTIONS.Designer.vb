<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCHARTOPTIONS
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
        Me.chkOXYGEN_NOHSR = New System.Windows.Forms.CheckBox()
        Me.chkCELLTEMP = New System.Windows.Forms.CheckBox()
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
        Me.Label4.Size = New System.Drawing.Size(260, 30)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Display selection"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkGray
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Location = New System.Drawing.Point(0, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 5)
        Me.Label3.TabIndex = 1
        '
        'chkOXYGEN_NOHSR
        '
        Me.chkOXYGEN_NOHSR.AutoSize = True
        Me.chkOXYGEN_NOHSR.Checked = True
        Me.chkOXYGEN_NOHSR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOXYGEN_NOHSR.Location = New System.Drawing.Point(15, 50)
        Me.chkOXYGEN_NOHSR.Name = "chkOXYGEN_NOHSR"
        Me.chkOXYGEN_NOHSR.TabIndex = 2
        Me.chkOXYGEN_NOHSR.Text = "Show gas"
        Me.chkOXYGEN_NOHSR.UseVisualStyleBackColor = True
        '
        'chkCELLTEMP
        '
        Me.chkCELLTEMP.AutoSize = True
        Me.chkCELLTEMP.Checked = True
        Me.chkCELLTEMP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCELLTEMP.Location = New System.Drawing.Point(15, 75)
        Me.chkCELLTEMP.Name = "chkCELLTEMP"
        Me.chkCELLTEMP.TabIndex = 3
        Me.chkCELLTEMP.Text = "Show cell temperature"
        Me.chkCELLTEMP.UseVisualStyleBackColor = True
        '
        'btnCLOSE
        '
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Location = New System.Drawing.Point(165, 110)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(83, 23)
        Me.btnCLOSE.TabIndex = 4
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'frmCHARTOPTIONS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(260, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.chkCELLTEMP)
        Me.Controls.Add(Me.chkOXYGEN_NOHSR)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCHARTOPTIONS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XTC 601 Application Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkOXYGEN_NOHSR As System.Windows.Forms.CheckBox
    Friend WithEvents chkCELLTEMP As System.Windows.Forms.CheckBox
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
End Class
