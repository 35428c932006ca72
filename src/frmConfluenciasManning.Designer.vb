<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfluenciasManning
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfluenciasManning))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdInserir = New System.Windows.Forms.Button
        Me.fraManning_bueiro_1 = New System.Windows.Forms.GroupBox
        Me.cboManning = New System.Windows.Forms.ComboBox
        Me.frasr_TM_4 = New System.Windows.Forms.GroupBox
        Me.optsr_TM_3 = New System.Windows.Forms.RadioButton
        Me.optsr_TM_2 = New System.Windows.Forms.RadioButton
        Me.optsr_TM_1 = New System.Windows.Forms.RadioButton
        Me.lblsr_TM_33 = New System.Windows.Forms.Label
        Me.lblsr_TM_22 = New System.Windows.Forms.Label
        Me.lblsr_TM_3 = New System.Windows.Forms.Label
        Me.lblsr_TM_2 = New System.Windows.Forms.Label
        Me.lblsr_TM_11 = New System.Windows.Forms.Label
        Me.lblsr_TM_1 = New System.Windows.Forms.Label
        Me.frasr_TM_1 = New System.Windows.Forms.GroupBox
        Me.optsr_TM_natural = New System.Windows.Forms.RadioButton
        Me.optsr_TM_artificial = New System.Windows.Forms.RadioButton
        Me.GroupBox2.SuspendLayout()
        Me.fraManning_bueiro_1.SuspendLayout()
        Me.frasr_TM_4.SuspendLayout()
        Me.frasr_TM_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.cmdInserir)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(226, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 105)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comando"
        '
        'cmdInserir
        '
        Me.cmdInserir.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdInserir.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInserir.Enabled = False
        Me.cmdInserir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInserir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInserir.Location = New System.Drawing.Point(8, 43)
        Me.cmdInserir.Name = "cmdInserir"
        Me.cmdInserir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInserir.Size = New System.Drawing.Size(112, 30)
        Me.cmdInserir.TabIndex = 1
        Me.cmdInserir.Text = "&Inserir"
        Me.cmdInserir.UseVisualStyleBackColor = True
        '
        'fraManning_bueiro_1
        '
        Me.fraManning_bueiro_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraManning_bueiro_1.Controls.Add(Me.cboManning)
        Me.fraManning_bueiro_1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraManning_bueiro_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraManning_bueiro_1.Location = New System.Drawing.Point(12, 69)
        Me.fraManning_bueiro_1.Name = "fraManning_bueiro_1"
        Me.fraManning_bueiro_1.Padding = New System.Windows.Forms.Padding(0)
        Me.fraManning_bueiro_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraManning_bueiro_1.Size = New System.Drawing.Size(342, 65)
        Me.fraManning_bueiro_1.TabIndex = 8
        Me.fraManning_bueiro_1.TabStop = False
        Me.fraManning_bueiro_1.Text = "Revestimento:"
        '
        'cboManning
        '
        Me.cboManning.BackColor = System.Drawing.Color.White
        Me.cboManning.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboManning.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboManning.Enabled = False
        Me.cboManning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboManning.ForeColor = System.Drawing.Color.Black
        Me.cboManning.Location = New System.Drawing.Point(9, 26)
        Me.cboManning.Name = "cboManning"
        Me.cboManning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboManning.Size = New System.Drawing.Size(325, 21)
        Me.cboManning.TabIndex = 3
        '
        'frasr_TM_4
        '
        Me.frasr_TM_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_TM_4.Controls.Add(Me.optsr_TM_3)
        Me.frasr_TM_4.Controls.Add(Me.optsr_TM_2)
        Me.frasr_TM_4.Controls.Add(Me.optsr_TM_1)
        Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_33)
        Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_22)
        Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_3)
        Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_2)
        Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_11)
        Me.frasr_TM_4.Controls.Add(Me.lblsr_TM_1)
        Me.frasr_TM_4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_TM_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_TM_4.Location = New System.Drawing.Point(12, 140)
        Me.frasr_TM_4.Name = "frasr_TM_4"
        Me.frasr_TM_4.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_TM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_TM_4.Size = New System.Drawing.Size(208, 105)
        Me.frasr_TM_4.TabIndex = 11
        Me.frasr_TM_4.TabStop = False
        Me.frasr_TM_4.Text = "Rugosidade "
        '
        'optsr_TM_3
        '
        Me.optsr_TM_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_TM_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_TM_3.Enabled = False
        Me.optsr_TM_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_TM_3.Location = New System.Drawing.Point(167, 73)
        Me.optsr_TM_3.Name = "optsr_TM_3"
        Me.optsr_TM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_TM_3.Size = New System.Drawing.Size(17, 17)
        Me.optsr_TM_3.TabIndex = 14
        Me.optsr_TM_3.TabStop = True
        Me.optsr_TM_3.UseVisualStyleBackColor = False
        '
        'optsr_TM_2
        '
        Me.optsr_TM_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_TM_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_TM_2.Enabled = False
        Me.optsr_TM_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_TM_2.Location = New System.Drawing.Point(167, 49)
        Me.optsr_TM_2.Name = "optsr_TM_2"
        Me.optsr_TM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_TM_2.Size = New System.Drawing.Size(17, 17)
        Me.optsr_TM_2.TabIndex = 13
        Me.optsr_TM_2.TabStop = True
        Me.optsr_TM_2.UseVisualStyleBackColor = False
        '
        'optsr_TM_1
        '
        Me.optsr_TM_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_TM_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_TM_1.Enabled = False
        Me.optsr_TM_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_TM_1.Location = New System.Drawing.Point(167, 24)
        Me.optsr_TM_1.Name = "optsr_TM_1"
        Me.optsr_TM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_TM_1.Size = New System.Drawing.Size(17, 17)
        Me.optsr_TM_1.TabIndex = 8
        Me.optsr_TM_1.TabStop = True
        Me.optsr_TM_1.UseVisualStyleBackColor = False
        '
        'lblsr_TM_33
        '
        Me.lblsr_TM_33.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_TM_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_TM_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_TM_33.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_TM_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_TM_33.Location = New System.Drawing.Point(95, 70)
        Me.lblsr_TM_33.Name = "lblsr_TM_33"
        Me.lblsr_TM_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_TM_33.Size = New System.Drawing.Size(65, 19)
        Me.lblsr_TM_33.TabIndex = 12
        '
        'lblsr_TM_22
        '
        Me.lblsr_TM_22.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_TM_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_TM_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_TM_22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_TM_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_TM_22.Location = New System.Drawing.Point(95, 46)
        Me.lblsr_TM_22.Name = "lblsr_TM_22"
        Me.lblsr_TM_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_TM_22.Size = New System.Drawing.Size(65, 19)
        Me.lblsr_TM_22.TabIndex = 11
        '
        'lblsr_TM_3
        '
        Me.lblsr_TM_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_TM_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_TM_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_TM_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_TM_3.Location = New System.Drawing.Point(23, 72)
        Me.lblsr_TM_3.Name = "lblsr_TM_3"
        Me.lblsr_TM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_TM_3.Size = New System.Drawing.Size(65, 17)
        Me.lblsr_TM_3.TabIndex = 10
        Me.lblsr_TM_3.Text = "Máxima :"
        '
        'lblsr_TM_2
        '
        Me.lblsr_TM_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_TM_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_TM_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_TM_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_TM_2.Location = New System.Drawing.Point(23, 48)
        Me.lblsr_TM_2.Name = "lblsr_TM_2"
        Me.lblsr_TM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_TM_2.Size = New System.Drawing.Size(65, 17)
        Me.lblsr_TM_2.TabIndex = 9
        Me.lblsr_TM_2.Text = "Usual :"
        '
        'lblsr_TM_11
        '
        Me.lblsr_TM_11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblsr_TM_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsr_TM_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_TM_11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_TM_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_TM_11.Location = New System.Drawing.Point(95, 22)
        Me.lblsr_TM_11.Name = "lblsr_TM_11"
        Me.lblsr_TM_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_TM_11.Size = New System.Drawing.Size(65, 19)
        Me.lblsr_TM_11.TabIndex = 7
        '
        'lblsr_TM_1
        '
        Me.lblsr_TM_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblsr_TM_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsr_TM_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsr_TM_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblsr_TM_1.Location = New System.Drawing.Point(23, 24)
        Me.lblsr_TM_1.Name = "lblsr_TM_1"
        Me.lblsr_TM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsr_TM_1.Size = New System.Drawing.Size(65, 17)
        Me.lblsr_TM_1.TabIndex = 6
        Me.lblsr_TM_1.Text = "Mínima :"
        '
        'frasr_TM_1
        '
        Me.frasr_TM_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frasr_TM_1.Controls.Add(Me.optsr_TM_natural)
        Me.frasr_TM_1.Controls.Add(Me.optsr_TM_artificial)
        Me.frasr_TM_1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frasr_TM_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.frasr_TM_1.Location = New System.Drawing.Point(12, 12)
        Me.frasr_TM_1.Name = "frasr_TM_1"
        Me.frasr_TM_1.Padding = New System.Windows.Forms.Padding(0)
        Me.frasr_TM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frasr_TM_1.Size = New System.Drawing.Size(342, 49)
        Me.frasr_TM_1.TabIndex = 12
        Me.frasr_TM_1.TabStop = False
        Me.frasr_TM_1.Text = "Natureza do canal "
        '
        'optsr_TM_natural
        '
        Me.optsr_TM_natural.AutoSize = True
        Me.optsr_TM_natural.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_TM_natural.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_TM_natural.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_TM_natural.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_TM_natural.Location = New System.Drawing.Point(200, 20)
        Me.optsr_TM_natural.Name = "optsr_TM_natural"
        Me.optsr_TM_natural.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_TM_natural.Size = New System.Drawing.Size(75, 23)
        Me.optsr_TM_natural.TabIndex = 2
        Me.optsr_TM_natural.TabStop = True
        Me.optsr_TM_natural.Text = "Natural"
        Me.optsr_TM_natural.UseVisualStyleBackColor = False
        '
        'optsr_TM_artificial
        '
        Me.optsr_TM_artificial.AutoSize = True
        Me.optsr_TM_artificial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optsr_TM_artificial.Cursor = System.Windows.Forms.Cursors.Default
        Me.optsr_TM_artificial.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsr_TM_artificial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optsr_TM_artificial.Location = New System.Drawing.Point(11, 20)
        Me.optsr_TM_artificial.Name = "optsr_TM_artificial"
        Me.optsr_TM_artificial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optsr_TM_artificial.Size = New System.Drawing.Size(81, 23)
        Me.optsr_TM_artificial.TabIndex = 1
        Me.optsr_TM_artificial.TabStop = True
        Me.optsr_TM_artificial.Text = "Artificial"
        Me.optsr_TM_artificial.UseVisualStyleBackColor = False
        '
        'frmConfluenciasManning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(367, 256)
        Me.Controls.Add(Me.frasr_TM_1)
        Me.Controls.Add(Me.frasr_TM_4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.fraManning_bueiro_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmConfluenciasManning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Coeficiente Rugosidade - Confluências"
        Me.GroupBox2.ResumeLayout(False)
        Me.fraManning_bueiro_1.ResumeLayout(False)
        Me.frasr_TM_4.ResumeLayout(False)
        Me.frasr_TM_1.ResumeLayout(False)
        Me.frasr_TM_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdInserir As System.Windows.Forms.Button
    Public WithEvents fraManning_bueiro_1 As System.Windows.Forms.GroupBox
    Public WithEvents cboManning As System.Windows.Forms.ComboBox
    Public WithEvents frasr_TM_4 As System.Windows.Forms.GroupBox
    Public WithEvents optsr_TM_3 As System.Windows.Forms.RadioButton
    Public WithEvents optsr_TM_2 As System.Windows.Forms.RadioButton
    Public WithEvents optsr_TM_1 As System.Windows.Forms.RadioButton
    Public WithEvents lblsr_TM_33 As System.Windows.Forms.Label
    Public WithEvents lblsr_TM_22 As System.Windows.Forms.Label
    Public WithEvents lblsr_TM_3 As System.Windows.Forms.Label
    Public WithEvents lblsr_TM_2 As System.Windows.Forms.Label
    Public WithEvents lblsr_TM_11 As System.Windows.Forms.Label
    Public WithEvents lblsr_TM_1 As System.Windows.Forms.Label
    Public WithEvents frasr_TM_1 As System.Windows.Forms.GroupBox
    Public WithEvents optsr_TM_natural As System.Windows.Forms.RadioButton
    Public WithEvents optsr_TM_artificial As System.Windows.Forms.RadioButton
End Class
