Partial Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'lblResultadoTrecho12
        '
        Me.lblResultadoTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho12.TabIndex = 244
        Me.lblResultadoTrecho12.Text = "Trecho 12"
        Me.lblResultadoTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal12
        '
        Me.lblResultadoEnergiaTotal12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal12.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal12.Location = New System.Drawing.Point(146, 318)
        Me.lblResultadoEnergiaTotal12.Name = "lblResultadoEnergiaTotal12"
        Me.lblResultadoEnergiaTotal12.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal12.TabIndex = 243
        Me.lblResultadoEnergiaTotal12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal11
        '
        Me.lblResultadoEnergiaTotal11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal11.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal11.Location = New System.Drawing.Point(146, 295)
        Me.lblResultadoEnergiaTotal11.Name = "lblResultadoEnergiaTotal11"
        Me.lblResultadoEnergiaTotal11.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal11.TabIndex = 242
        Me.lblResultadoEnergiaTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho11
        '
        Me.lblResultadoTrecho11.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho11.Location = New System.Drawing.Point(62, 295)
        Me.lblResultadoTrecho11.Name = "lblResultadoTrecho11"
        Me.lblResultadoTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho11.TabIndex = 241
        Me.lblResultadoTrecho11.Text = "Trecho 11"
        Me.lblResultadoTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga10
        '
        Me.lblResultadoPerdaCarga10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga10.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga10.Location = New System.Drawing.Point(292, 272)
        Me.lblResultadoPerdaCarga10.Name = "lblResultadoPerdaCarga10"
        Me.lblResultadoPerdaCarga10.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga10.TabIndex = 210
        Me.lblResultadoPerdaCarga10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga09
        '
        Me.lblResultadoPerdaCarga09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga09.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga09.Location = New System.Drawing.Point(292, 249)
        Me.lblResultadoPerdaCarga09.Name = "lblResultadoPerdaCarga09"
        Me.lblResultadoPerdaCarga09.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga09.TabIndex = 209
        Me.lblResultadoPerdaCarga09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga08
        '
        Me.lblResultadoPerdaCarga08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga08.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga08.Location = New System.Drawing.Point(292, 226)
        Me.lblResultadoPerdaCarga08.Name = "lblResultadoPerdaCarga08"
        Me.lblResultadoPerdaCarga08.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga08.TabIndex = 208
        Me.lblResultadoPerdaCarga08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga05
        '
        Me.lblResultadoPerdaCarga05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga05.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga05.Location = New System.Drawing.Point(292, 157)
        Me.lblResultadoPerdaCarga05.Name = "lblResultadoPerdaCarga05"
        Me.lblResultadoPerdaCarga05.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga05.TabIndex = 207
        Me.lblResultadoPerdaCarga05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga04
        '
        Me.lblResultadoPerdaCarga04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga04.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga04.Location = New System.Drawing.Point(292, 134)
        Me.lblResultadoPerdaCarga04.Name = "lblResultadoPerdaCarga04"
        Me.lblResultadoPerdaCarga04.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga04.TabIndex = 206
        Me.lblResultadoPerdaCarga04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga03
        '
        Me.lblResultadoPerdaCarga03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga03.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga03.Location = New System.Drawing.Point(292, 111)
        Me.lblResultadoPerdaCarga03.Name = "lblResultadoPerdaCarga03"
        Me.lblResultadoPerdaCarga03.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga03.TabIndex = 205
        Me.lblResultadoPerdaCarga03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga07
        '
        Me.lblResultadoPerdaCarga07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga07.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga07.Location = New System.Drawing.Point(292, 203)
        Me.lblResultadoPerdaCarga07.Name = "lblResultadoPerdaCarga07"
        Me.lblResultadoPerdaCarga07.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga07.TabIndex = 204
        Me.lblResultadoPerdaCarga07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga06
        '
        Me.lblResultadoPerdaCarga06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga06.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga06.Location = New System.Drawing.Point(292, 180)
        Me.lblResultadoPerdaCarga06.Name = "lblResultadoPerdaCarga06"
        Me.lblResultadoPerdaCarga06.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga06.TabIndex = 203
        Me.lblResultadoPerdaCarga06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga02
        '
        Me.lblResultadoPerdaCarga02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga02.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga02.Location = New System.Drawing.Point(292, 88)
        Me.lblResultadoPerdaCarga02.Name = "lblResultadoPerdaCarga02"
        Me.lblResultadoPerdaCarga02.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga02.TabIndex = 202
        Me.lblResultadoPerdaCarga02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga01
        '
        Me.lblResultadoPerdaCarga01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga01.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga01.Location = New System.Drawing.Point(292, 65)
        Me.lblResultadoPerdaCarga01.Name = "lblResultadoPerdaCarga01"
        Me.lblResultadoPerdaCarga01.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga01.TabIndex = 201
        Me.lblResultadoPerdaCarga01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho10
        '
        Me.lblResultadoTrecho10.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho10.Location = New System.Drawing.Point(62, 272)
        Me.lblResultadoTrecho10.Name = "lblResultadoTrecho10"
        Me.lblResultadoTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho10.TabIndex = 200
        Me.lblResultadoTrecho10.Text = "Trecho 10"
        Me.lblResultadoTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho09
        '
        Me.lblResultadoTrecho09.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho09.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho09.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho09.Location = New System.Drawing.Point(62, 249)
        Me.lblResultadoTrecho09.Name = "lblResultadoTrecho09"
        Me.lblResultadoTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho09.TabIndex = 199
        Me.lblResultadoTrecho09.Text = "Trecho 09"
        Me.lblResultadoTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho08
        '
        Me.lblResultadoTrecho08.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho08.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho08.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho08.Location = New System.Drawing.Point(62, 226)
        Me.lblResultadoTrecho08.Name = "lblResultadoTrecho08"
        Me.lblResultadoTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho08.TabIndex = 198
        Me.lblResultadoTrecho08.Text = "Trecho 08"
        Me.lblResultadoTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho07
        '
        Me.lblResultadoTrecho07.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho07.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho07.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho07.Location = New System.Drawing.Point(62, 203)
        Me.lblResultadoTrecho07.Name = "lblResultadoTrecho07"
        Me.lblResultadoTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho07.TabIndex = 197
        Me.lblResultadoTrecho07.Text = "Trecho 07"
        Me.lblResultadoTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho06
        '
        Me.lblResultadoTrecho06.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho06.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho06.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho06.Location = New System.Drawing.Point(62, 180)
        Me.lblResultadoTrecho06.Name = "lblResultadoTrecho06"
        Me.lblResultadoTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho06.TabIndex = 196
        Me.lblResultadoTrecho06.Text = "Trecho 06"
        Me.lblResultadoTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho05
        '
        Me.lblResultadoTrecho05.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho05.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho05.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho05.Location = New System.Drawing.Point(62, 157)
        Me.lblResultadoTrecho05.Name = "lblResultadoTrecho05"
        Me.lblResultadoTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho05.TabIndex = 195
        Me.lblResultadoTrecho05.Text = "Trecho 05"
        Me.lblResultadoTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho04
        '
        Me.lblResultadoTrecho04.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho04.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho04.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho04.Location = New System.Drawing.Point(62, 134)
        Me.lblResultadoTrecho04.Name = "lblResultadoTrecho04"
        Me.lblResultadoTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho04.TabIndex = 194
        Me.lblResultadoTrecho04.Text = "Trecho 04"
        Me.lblResultadoTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho03
        '
        Me.lblResultadoTrecho03.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho03.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho03.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho03.Location = New System.Drawing.Point(62, 111)
        Me.lblResultadoTrecho03.Name = "lblResultadoTrecho03"
        Me.lblResultadoTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho03.TabIndex = 193
        Me.lblResultadoTrecho03.Text = "Trecho 03"
        Me.lblResultadoTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal10
        '
        Me.lblResultadoEnergiaTotal10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal10.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal10.Location = New System.Drawing.Point(146, 272)
        Me.lblResultadoEnergiaTotal10.Name = "lblResultadoEnergiaTotal10"
        Me.lblResultadoEnergiaTotal10.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal10.TabIndex = 192
        Me.lblResultadoEnergiaTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal09
        '
        Me.lblResultadoEnergiaTotal09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal09.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal09.Location = New System.Drawing.Point(146, 249)
        Me.lblResultadoEnergiaTotal09.Name = "lblResultadoEnergiaTotal09"
        Me.lblResultadoEnergiaTotal09.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal09.TabIndex = 191
        Me.lblResultadoEnergiaTotal09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal08
        '
        Me.lblResultadoEnergiaTotal08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal08.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal08.Location = New System.Drawing.Point(146, 226)
        Me.lblResultadoEnergiaTotal08.Name = "lblResultadoEnergiaTotal08"
        Me.lblResultadoEnergiaTotal08.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal08.TabIndex = 190
        Me.lblResultadoEnergiaTotal08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal05
        '
        Me.lblResultadoEnergiaTotal05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal05.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal05.Location = New System.Drawing.Point(146, 157)
        Me.lblResultadoEnergiaTotal05.Name = "lblResultadoEnergiaTotal05"
        Me.lblResultadoEnergiaTotal05.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal05.TabIndex = 189
        Me.lblResultadoEnergiaTotal05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal04
        '
        Me.lblResultadoEnergiaTotal04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal04.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal04.Location = New System.Drawing.Point(146, 134)
        Me.lblResultadoEnergiaTotal04.Name = "lblResultadoEnergiaTotal04"
        Me.lblResultadoEnergiaTotal04.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal04.TabIndex = 188
        Me.lblResultadoEnergiaTotal04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal03
        '
        Me.lblResultadoEnergiaTotal03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal03.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal03.Location = New System.Drawing.Point(146, 111)
        Me.lblResultadoEnergiaTotal03.Name = "lblResultadoEnergiaTotal03"
        Me.lblResultadoEnergiaTotal03.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal03.TabIndex = 187
        Me.lblResultadoEnergiaTotal03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPerdaCargaTabela
        '
        Me.lblPerdaCargaTabela.BackColor = System.Drawing.Color.Gray
        Me.lblPerdaCargaTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPerdaCargaTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerdaCargaTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPerdaCargaTabela.Location = New System.Drawing.Point(292, 42)
        Me.lblPerdaCargaTabela.Name = "lblPerdaCargaTabela"
        Me.lblPerdaCargaTabela.Size = New System.Drawing.Size(145, 23)
        Me.lblPerdaCargaTabela.TabIndex = 183
        Me.lblPerdaCargaTabela.Text = "Perda de Carga - ∆E (m)"
        Me.lblPerdaCargaTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaTotalTabela
        '
        Me.lblEnergiaTotalTabela.BackColor = System.Drawing.Color.Gray
        Me.lblEnergiaTotalTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaTotalTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaTotalTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblEnergiaTotalTabela.Location = New System.Drawing.Point(146, 42)
        Me.lblEnergiaTotalTabela.Name = "lblEnergiaTotalTabela"
        Me.lblEnergiaTotalTabela.Size = New System.Drawing.Size(145, 23)
        Me.lblEnergiaTotalTabela.TabIndex = 182
        Me.lblEnergiaTotalTabela.Text = "Energia Total - ETot. (m)"
        Me.lblEnergiaTotalTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumeroTrechosTabela2
        '
        Me.lblNumeroTrechosTabela2.BackColor = System.Drawing.Color.Gray
        Me.lblNumeroTrechosTabela2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroTrechosTabela2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTrechosTabela2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumeroTrechosTabela2.Location = New System.Drawing.Point(62, 42)
        Me.lblNumeroTrechosTabela2.Name = "lblNumeroTrechosTabela2"
        Me.lblNumeroTrechosTabela2.Size = New System.Drawing.Size(78, 23)
        Me.lblNumeroTrechosTabela2.TabIndex = 181
        Me.lblNumeroTrechosTabela2.Text = "Trechos"
        Me.lblNumeroTrechosTabela2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal07
        '
        Me.lblResultadoEnergiaTotal07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal07.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal07.Location = New System.Drawing.Point(146, 203)
        Me.lblResultadoEnergiaTotal07.Name = "lblResultadoEnergiaTotal07"
        Me.lblResultadoEnergiaTotal07.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal07.TabIndex = 180
        Me.lblResultadoEnergiaTotal07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal06
        '
        Me.lblResultadoEnergiaTotal06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal06.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal06.Location = New System.Drawing.Point(146, 180)
        Me.lblResultadoEnergiaTotal06.Name = "lblResultadoEnergiaTotal06"
        Me.lblResultadoEnergiaTotal06.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal06.TabIndex = 179
        Me.lblResultadoEnergiaTotal06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho02
        '
        Me.lblResultadoTrecho02.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho02.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho02.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho02.Location = New System.Drawing.Point(62, 88)
        Me.lblResultadoTrecho02.Name = "lblResultadoTrecho02"
        Me.lblResultadoTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho02.TabIndex = 178
        Me.lblResultadoTrecho02.Text = "Trecho 02"
        Me.lblResultadoTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal02
        '
        Me.lblResultadoEnergiaTotal02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal02.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal02.Location = New System.Drawing.Point(146, 88)
        Me.lblResultadoEnergiaTotal02.Name = "lblResultadoEnergiaTotal02"
        Me.lblResultadoEnergiaTotal02.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal02.TabIndex = 177
        Me.lblResultadoEnergiaTotal02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal01
        '
        Me.lblResultadoEnergiaTotal01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal01.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal01.Location = New System.Drawing.Point(146, 65)
        Me.lblResultadoEnergiaTotal01.Name = "lblResultadoEnergiaTotal01"
        Me.lblResultadoEnergiaTotal01.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal01.TabIndex = 176
        Me.lblResultadoEnergiaTotal01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho01
        '
        Me.lblResultadoTrecho01.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho01.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho01.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho01.Location = New System.Drawing.Point(62, 65)
        Me.lblResultadoTrecho01.Name = "lblResultadoTrecho01"
        Me.lblResultadoTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho01.TabIndex = 175
        Me.lblResultadoTrecho01.Text = "Trecho 01"
        Me.lblResultadoTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNumeroFroudeResp)
        Me.GroupBox1.Controls.Add(Me.lblNumeroFroude)
        Me.GroupBox1.Controls.Add(Me.lblVelocidadeFinalCanalResp)
        Me.GroupBox1.Controls.Add(Me.lblVelocidadeFinalCanal)
        Me.GroupBox1.Controls.Add(Me.lblProfFinalTrechoResp)
        Me.GroupBox1.Controls.Add(Me.lblProfFinalTrecho)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaResidualCanalResp)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaResidualCanal)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaTotalResp)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaTotal)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(513, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(439, 443)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resultados Finais"
        '
        'lblNumeroFroudeResp
        '
        Me.lblNumeroFroudeResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNumeroFroudeResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroFroudeResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroFroudeResp.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroFroudeResp.Location = New System.Drawing.Point(328, 255)
        Me.lblNumeroFroudeResp.Name = "lblNumeroFroudeResp"
        Me.lblNumeroFroudeResp.Size = New System.Drawing.Size(74, 20)
        Me.lblNumeroFroudeResp.TabIndex = 103
        Me.lblNumeroFroudeResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumeroFroude
        '
        Me.lblNumeroFroude.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroFroude.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroFroude.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroFroude.Location = New System.Drawing.Point(34, 255)
        Me.lblNumeroFroude.Name = "lblNumeroFroude"
        Me.lblNumeroFroude.Size = New System.Drawing.Size(288, 20)
        Me.lblNumeroFroude.TabIndex = 102
        Me.lblNumeroFroude.Text = "Número de Froude - Fr"
        '
        'lblVelocidadeFinalCanalResp
        '
        Me.lblVelocidadeFinalCanalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeFinalCanalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeFinalCanalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeFinalCanalResp.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeFinalCanalResp.Location = New System.Drawing.Point(328, 234)
        Me.lblVelocidadeFinalCanalResp.Name = "lblVelocidadeFinalCanalResp"
        Me.lblVelocidadeFinalCanalResp.Size = New System.Drawing.Size(74, 20)
        Me.lblVelocidadeFinalCanalResp.TabIndex = 101
        Me.lblVelocidadeFinalCanalResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocidadeFinalCanal
        '
        Me.lblVelocidadeFinalCanal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeFinalCanal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeFinalCanal.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeFinalCanal.Location = New System.Drawing.Point(34, 234)
        Me.lblVelocidadeFinalCanal.Name = "lblVelocidadeFinalCanal"
        Me.lblVelocidadeFinalCanal.Size = New System.Drawing.Size(288, 20)
        Me.lblVelocidadeFinalCanal.TabIndex = 100
        Me.lblVelocidadeFinalCanal.Text = "Velocidade Final do Canal - UF Canal (m/s)"
        '
        'lblProfFinalTrechoResp
        '
        Me.lblProfFinalTrechoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrechoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrechoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrechoResp.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrechoResp.Location = New System.Drawing.Point(328, 213)
        Me.lblProfFinalTrechoResp.Name = "lblProfFinalTrechoResp"
        Me.lblProfFinalTrechoResp.Size = New System.Drawing.Size(74, 20)
        Me.lblProfFinalTrechoResp.TabIndex = 99
        Me.lblProfFinalTrechoResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfFinalTrecho
        '
        Me.lblProfFinalTrecho.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho.Location = New System.Drawing.Point(34, 213)
        Me.lblProfFinalTrecho.Name = "lblProfFinalTrecho"
        Me.lblProfFinalTrecho.Size = New System.Drawing.Size(288, 20)
        Me.lblProfFinalTrecho.TabIndex = 98
        Me.lblProfFinalTrecho.Text = "Profundidade Final do Trecho - yF Canal (m)"
        '
        'lblEnergiaResidualCanalResp
        '
        Me.lblEnergiaResidualCanalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualCanalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualCanalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualCanalResp.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualCanalResp.Location = New System.Drawing.Point(328, 192)
        Me.lblEnergiaResidualCanalResp.Name = "lblEnergiaResidualCanalResp"
        Me.lblEnergiaResidualCanalResp.Size = New System.Drawing.Size(74, 20)
        Me.lblEnergiaResidualCanalResp.TabIndex = 97
        Me.lblEnergiaResidualCanalResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEnergiaResidualCanal
        '
        Me.lblEnergiaResidualCanal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualCanal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualCanal.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualCanal.Location = New System.Drawing.Point(34, 192)
        Me.lblEnergiaResidualCanal.Name = "lblEnergiaResidualCanal"
        Me.lblEnergiaResidualCanal.Size = New System.Drawing.Size(288, 20)
        Me.lblEnergiaResidualCanal.TabIndex = 96
        Me.lblEnergiaResidualCanal.Text = "Energia Residual do Canal - Eres. Canal (m)"
        '
        'lblEnergiaTotalResp
        '
        Me.lblEnergiaTotalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaTotalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaTotalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaTotalResp.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaTotalResp.Location = New System.Drawing.Point(328, 171)
        Me.lblEnergiaTotalResp.Name = "lblEnergiaTotalResp"
        Me.lblEnergiaTotalResp.Size = New System.Drawing.Size(74, 20)
        Me.lblEnergiaTotalResp.TabIndex = 95
        Me.lblEnergiaTotalResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEnergiaTotal
        '
        Me.lblEnergiaTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaTotal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaTotal.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaTotal.Location = New System.Drawing.Point(34, 171)
        Me.lblEnergiaTotal.Name = "lblEnergiaTotal"
        Me.lblEnergiaTotal.Size = New System.Drawing.Size(288, 20)
        Me.lblEnergiaTotal.TabIndex = 94
        Me.lblEnergiaTotal.Text = "Energia Total do Canal - ETot. Canal (m)"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(969, 574)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Relatório"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblEntradaDados)
        Me.GroupBox4.Controls.Add(Me.GridRelatorioResult)
        Me.GroupBox4.Controls.Add(Me.GridRelatorioDados)
        Me.GroupBox4.Controls.Add(Me.cmdexportarExcel)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.GridRelatorioTrechos)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(955, 566)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Relatório"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.Gray
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.White
        Me.lblEntradaDados.Location = New System.Drawing.Point(176, 12)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(602, 60)
        Me.lblEntradaDados.TabIndex = 65
        Me.lblEntradaDados.Text = "SisCCoH - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento em Degraus - Regime de Escoamento"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioResult
        '
        Me.GridRelatorioResult.AllowUserToAddRows = False
        Me.GridRelatorioResult.AllowUserToDeleteRows = False
        Me.GridRelatorioResult.AllowUserToOrderColumns = True
        Me.GridRelatorioResult.AllowUserToResizeColumns = False
        Me.GridRelatorioResult.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GridRelatorioResult.BackgroundColor = System.Drawing.Color.White
        Me.GridRelatorioResult.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.GridRelatorioResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridRelatorioResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioResult.ColumnHeadersVisible = False
        Me.GridRelatorioResult.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column7})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioResult.DefaultCellStyle = DataGridViewCellStyle3
        Me.GridRelatorioResult.EnableHeadersVisualStyles = False
        Me.GridRelatorioResult.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioResult.Location = New System.Drawing.Point(176, 312)
        Me.GridRelatorioResult.Name = "GridRelatorioResult"
        Me.GridRelatorioResult.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.GridRelatorioResult.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridRelatorioResult.RowHeadersVisible = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 12.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.GridRelatorioResult.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.GridRelatorioResult.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridRelatorioResult.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.GridRelatorioResult.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.GridRelatorioResult.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.GridRelatorioResult.RowTemplate.ReadOnly = True
        Me.GridRelatorioResult.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioResult.Size = New System.Drawing.Size(602, 209)
        Me.GridRelatorioResult.TabIndex = 67
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 12.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'Column7
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 200
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToOrderColumns = True
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        Me.GridRelatorioDados.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridRelatorioDados.EnableHeadersVisualStyles = False
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(176, 70)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridRelatorioDados.RowHeadersVisible = False

    End Sub
End Class
