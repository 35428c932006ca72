<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CopyOffrmApresentação
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CopyOffrmApresentação))
        Me.cmdEmail = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblA2_9 = New System.Windows.Forms.Label()
        Me.lblA2_7 = New System.Windows.Forms.Label()
        Me.lblA2_8 = New System.Windows.Forms.Label()
        Me.lblA2_6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblA2_1 = New System.Windows.Forms.Label()
        Me.lblA2_2 = New System.Windows.Forms.Label()
        Me.lblA2_3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdDetalhes = New System.Windows.Forms.Button()
        Me.cmdA2_Ok = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEmail
        '
        Me.cmdEmail.Image = CType(resources.GetObject("cmdEmail.Image"), System.Drawing.Image)
        Me.cmdEmail.Location = New System.Drawing.Point(169, 257)
        Me.cmdEmail.Name = "cmdEmail"
        Me.cmdEmail.Size = New System.Drawing.Size(43, 26)
        Me.cmdEmail.TabIndex = 3
        Me.cmdEmail.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(166, 214)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(164, 19)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "Ana Paula Moreira"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(165, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(213, 19)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Carlos Eduardo Nunes"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(166, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(214, 19)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Beatriz Alves Torres"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(144, 23)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Empresa Parceira"
        '
        'lblA2_9
        '
        Me.lblA2_9.AutoSize = True
        Me.lblA2_9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA2_9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2_9.ForeColor = System.Drawing.Color.Black
        Me.lblA2_9.Location = New System.Drawing.Point(166, 109)
        Me.lblA2_9.Name = "lblA2_9"
        Me.lblA2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2_9.Size = New System.Drawing.Size(174, 19)
        Me.lblA2_9.TabIndex = 40
        Me.lblA2_9.Text = "Rafael Costa Mendes"
        '
        'lblA2_7
        '
        Me.lblA2_7.AutoSize = True
        Me.lblA2_7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA2_7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2_7.ForeColor = System.Drawing.Color.Black
        Me.lblA2_7.Location = New System.Drawing.Point(166, 235)
        Me.lblA2_7.Name = "lblA2_7"
        Me.lblA2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2_7.Size = New System.Drawing.Size(185, 19)
        Me.lblA2_7.TabIndex = 39
        Me.lblA2_7.Text = "Daniel Oliveira Prado"
        '
        'lblA2_8
        '
        Me.lblA2_8.AutoSize = True
        Me.lblA2_8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA2_8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblA2_8.Location = New System.Drawing.Point(103, 107)
        Me.lblA2_8.Name = "lblA2_8"
        Me.lblA2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2_8.Size = New System.Drawing.Size(60, 23)
        Me.lblA2_8.TabIndex = 38
        Me.lblA2_8.Text = "ITE"
        '
        'lblA2_6
        '
        Me.lblA2_6.AutoSize = True
        Me.lblA2_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA2_6.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblA2_6.Location = New System.Drawing.Point(91, 66)
        Me.lblA2_6.Name = "lblA2_6"
        Me.lblA2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2_6.Size = New System.Drawing.Size(255, 26)
        Me.lblA2_6.TabIndex = 37
        Me.lblA2_6.Text = "Equipe de Desenvolvimento"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 189)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(520, 373)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(11, 311)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(490, 21)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 28
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(11, 53)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(490, 260)
        Me.PictureBox3.TabIndex = 27
        Me.PictureBox3.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.lblA2_1)
        Me.GroupBox3.Controls.Add(Me.lblA2_2)
        Me.GroupBox3.Controls.Add(Me.lblA2_3)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(967, 171)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(7, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(228, 120)
        Me.PictureBox2.TabIndex = 30
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(338, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(290, 23)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Empresa Parceira Engenharia S.A."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(729, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(227, 82)
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'lblA2_1
        '
        Me.lblA2_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA2_1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblA2_1.Location = New System.Drawing.Point(327, 43)
        Me.lblA2_1.Name = "lblA2_1"
        Me.lblA2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2_1.Size = New System.Drawing.Size(314, 18)
        Me.lblA2_1.TabIndex = 24
        Me.lblA2_1.Text = "Instituto Tecnológico Exemplar"
        Me.lblA2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblA2_2
        '
        Me.lblA2_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA2_2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblA2_2.Location = New System.Drawing.Point(393, 65)
        Me.lblA2_2.Name = "lblA2_2"
        Me.lblA2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2_2.Size = New System.Drawing.Size(180, 21)
        Me.lblA2_2.TabIndex = 25
        Me.lblA2_2.Text = "Escola de Engenharia"
        Me.lblA2_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblA2_3
        '
        Me.lblA2_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA2_3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblA2_3.Location = New System.Drawing.Point(235, 88)
        Me.lblA2_3.Name = "lblA2_3"
        Me.lblA2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2_3.Size = New System.Drawing.Size(496, 21)
        Me.lblA2_3.TabIndex = 26
        Me.lblA2_3.Text = "Departamento de Engenharia Hidráulica e Recursos Hídricos"
        Me.lblA2_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cmdDetalhes)
        Me.GroupBox1.Controls.Add(Me.cmdA2_Ok)
        Me.GroupBox1.Controls.Add(Me.cmdEmail)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblA2_6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lblA2_9)
        Me.GroupBox1.Controls.Add(Me.lblA2_7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblA2_8)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(538, 185)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 377)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(166, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(175, 19)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Helena Duarte Farias"
        '
        'cmdDetalhes
        '
        Me.cmdDetalhes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDetalhes.Location = New System.Drawing.Point(219, 328)
        Me.cmdDetalhes.Name = "cmdDetalhes"
        Me.cmdDetalhes.Size = New System.Drawing.Size(112, 30)
        Me.cmdDetalhes.TabIndex = 49
        Me.cmdDetalhes.Text = "Detalhes"
        Me.cmdDetalhes.UseVisualStyleBackColor = True
        '
        'cmdA2_Ok
        '
        Me.cmdA2_Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdA2_Ok.Location = New System.Drawing.Point(101, 328)
        Me.cmdA2_Ok.Name = "cmdA2_Ok"
        Me.cmdA2_Ok.Size = New System.Drawing.Size(112, 30)
        Me.cmdA2_Ok.TabIndex = 48
        Me.cmdA2_Ok.Text = "Ok"
        Me.cmdA2_Ok.UseVisualStyleBackColor = True
        '
        'CopyOffrmApresentação
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(991, 574)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CopyOffrmApresentação"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SisCCoH 2.0 - Apresentação"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblA2_9 As System.Windows.Forms.Label
    Public WithEvents lblA2_7 As System.Windows.Forms.Label
    Public WithEvents lblA2_8 As System.Windows.Forms.Label
    Public WithEvents lblA2_6 As System.Windows.Forms.Label
    Friend WithEvents cmdEmail As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
        Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents lblA2_1 As System.Windows.Forms.Label
    Public WithEvents lblA2_2 As System.Windows.Forms.Label
    Public WithEvents lblA2_3 As System.Windows.Forms.Label
        Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDetalhes As System.Windows.Forms.Button
    Friend WithEvents cmdA2_Ok As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Public WithEvents Label7 As System.Windows.Forms.Label
End Class
