Partial Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lblLarguraInicialTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho20.TabIndex = 143
        Me.lblLarguraInicialTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho19
        '
        Me.lblLarguraInicialTrecho19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho19.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho19.Location = New System.Drawing.Point(179, 462)
        Me.lblLarguraInicialTrecho19.Name = "lblLarguraInicialTrecho19"
        Me.lblLarguraInicialTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho19.TabIndex = 142
        Me.lblLarguraInicialTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho18
        '
        Me.lblLarguraInicialTrecho18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho18.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho18.Location = New System.Drawing.Point(179, 439)
        Me.lblLarguraInicialTrecho18.Name = "lblLarguraInicialTrecho18"
        Me.lblLarguraInicialTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho18.TabIndex = 141
        Me.lblLarguraInicialTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho15
        '
        Me.lblLarguraInicialTrecho15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho15.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho15.Location = New System.Drawing.Point(179, 370)
        Me.lblLarguraInicialTrecho15.Name = "lblLarguraInicialTrecho15"
        Me.lblLarguraInicialTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho15.TabIndex = 140
        Me.lblLarguraInicialTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho14
        '
        Me.lblLarguraInicialTrecho14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho14.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho14.Location = New System.Drawing.Point(179, 347)
        Me.lblLarguraInicialTrecho14.Name = "lblLarguraInicialTrecho14"
        Me.lblLarguraInicialTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho14.TabIndex = 139
        Me.lblLarguraInicialTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho13
        '
        Me.lblLarguraInicialTrecho13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho13.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho13.Location = New System.Drawing.Point(179, 324)
        Me.lblLarguraInicialTrecho13.Name = "lblLarguraInicialTrecho13"
        Me.lblLarguraInicialTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho13.TabIndex = 138
        Me.lblLarguraInicialTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho17
        '
        Me.lblLarguraInicialTrecho17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho17.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho17.Location = New System.Drawing.Point(179, 416)
        Me.lblLarguraInicialTrecho17.Name = "lblLarguraInicialTrecho17"
        Me.lblLarguraInicialTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho17.TabIndex = 137
        Me.lblLarguraInicialTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho16
        '
        Me.lblLarguraInicialTrecho16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho16.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho16.Location = New System.Drawing.Point(179, 393)
        Me.lblLarguraInicialTrecho16.Name = "lblLarguraInicialTrecho16"
        Me.lblLarguraInicialTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho16.TabIndex = 136
        Me.lblLarguraInicialTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho12
        '
        Me.lblLarguraInicialTrecho12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho12.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho12.Location = New System.Drawing.Point(179, 301)
        Me.lblLarguraInicialTrecho12.Name = "lblLarguraInicialTrecho12"
        Me.lblLarguraInicialTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho12.TabIndex = 135
        Me.lblLarguraInicialTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho11
        '
        Me.lblLarguraInicialTrecho11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho11.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho11.Location = New System.Drawing.Point(179, 278)
        Me.lblLarguraInicialTrecho11.Name = "lblLarguraInicialTrecho11"
        Me.lblLarguraInicialTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho11.TabIndex = 134
        Me.lblLarguraInicialTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho20
        '
        Me.lblTrecho20.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho20.Location = New System.Drawing.Point(16, 485)
        Me.lblTrecho20.Name = "lblTrecho20"
        Me.lblTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho20.TabIndex = 133
        Me.lblTrecho20.Text = "Trecho 20"
        Me.lblTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho19
        '
        Me.lblTrecho19.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho19.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho19.Location = New System.Drawing.Point(16, 462)
        Me.lblTrecho19.Name = "lblTrecho19"
        Me.lblTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho19.TabIndex = 132
        Me.lblTrecho19.Text = "Trecho 19"
        Me.lblTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho18
        '
        Me.lblTrecho18.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho18.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho18.Location = New System.Drawing.Point(16, 439)
        Me.lblTrecho18.Name = "lblTrecho18"
        Me.lblTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho18.TabIndex = 131
        Me.lblTrecho18.Text = "Trecho 18"
        Me.lblTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho17
        '
        Me.lblTrecho17.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho17.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho17.Location = New System.Drawing.Point(16, 416)
        Me.lblTrecho17.Name = "lblTrecho17"
        Me.lblTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho17.TabIndex = 130
        Me.lblTrecho17.Text = "Trecho 17"
        Me.lblTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho16
        '
        Me.lblTrecho16.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho16.Location = New System.Drawing.Point(16, 393)
        Me.lblTrecho16.Name = "lblTrecho16"
        Me.lblTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho16.TabIndex = 129
        Me.lblTrecho16.Text = "Trecho 16"
        Me.lblTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho15
        '
        Me.lblTrecho15.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho15.Location = New System.Drawing.Point(16, 370)
        Me.lblTrecho15.Name = "lblTrecho15"
        Me.lblTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho15.TabIndex = 128
        Me.lblTrecho15.Text = "Trecho 15"
        Me.lblTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho14
        '
        Me.lblTrecho14.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho14.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho14.Location = New System.Drawing.Point(16, 347)
        Me.lblTrecho14.Name = "lblTrecho14"
        Me.lblTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho14.TabIndex = 127
        Me.lblTrecho14.Text = "Trecho 14"
        Me.lblTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho13
        '
        Me.lblTrecho13.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho13.Location = New System.Drawing.Point(16, 324)
        Me.lblTrecho13.Name = "lblTrecho13"
        Me.lblTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho13.TabIndex = 126
        Me.lblTrecho13.Text = "Trecho 13"
        Me.lblTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho20
        '
        Me.lblVazaoTrecho20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho20.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho20.Location = New System.Drawing.Point(100, 485)
        Me.lblVazaoTrecho20.Name = "lblVazaoTrecho20"
        Me.lblVazaoTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho20.TabIndex = 125
        Me.lblVazaoTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho19
        '
        Me.lblVazaoTrecho19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho19.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho19.Location = New System.Drawing.Point(100, 462)
        Me.lblVazaoTrecho19.Name = "lblVazaoTrecho19"
        Me.lblVazaoTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho19.TabIndex = 124
        Me.lblVazaoTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho18
        '
        Me.lblVazaoTrecho18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho18.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho18.Location = New System.Drawing.Point(100, 439)
        Me.lblVazaoTrecho18.Name = "lblVazaoTrecho18"
        Me.lblVazaoTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho18.TabIndex = 123
        Me.lblVazaoTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho15
        '
        Me.lblVazaoTrecho15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho15.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho15.Location = New System.Drawing.Point(100, 370)
        Me.lblVazaoTrecho15.Name = "lblVazaoTrecho15"
        Me.lblVazaoTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho15.TabIndex = 122
        Me.lblVazaoTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho14
        '
        Me.lblVazaoTrecho14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho14.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho14.Location = New System.Drawing.Point(100, 347)
        Me.lblVazaoTrecho14.Name = "lblVazaoTrecho14"
        Me.lblVazaoTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho14.TabIndex = 121
        Me.lblVazaoTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho13
        '
        Me.lblVazaoTrecho13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho13.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho13.Location = New System.Drawing.Point(100, 324)
        Me.lblVazaoTrecho13.Name = "lblVazaoTrecho13"
        Me.lblVazaoTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho13.TabIndex = 120
        Me.lblVazaoTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho17
        '
        Me.lblVazaoTrecho17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho17.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho17.Location = New System.Drawing.Point(100, 416)
        Me.lblVazaoTrecho17.Name = "lblVazaoTrecho17"
        Me.lblVazaoTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho17.TabIndex = 119
        Me.lblVazaoTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho16
        '
        Me.lblVazaoTrecho16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho16.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho16.Location = New System.Drawing.Point(100, 393)
        Me.lblVazaoTrecho16.Name = "lblVazaoTrecho16"
        Me.lblVazaoTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho16.TabIndex = 118
        Me.lblVazaoTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho12
        '
        Me.lblTrecho12.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho12.Location = New System.Drawing.Point(16, 301)
        Me.lblTrecho12.Name = "lblTrecho12"
        Me.lblTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho12.TabIndex = 117
        Me.lblTrecho12.Text = "Trecho 12"
        Me.lblTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho12
        '
        Me.lblVazaoTrecho12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho12.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho12.Location = New System.Drawing.Point(100, 301)
        Me.lblVazaoTrecho12.Name = "lblVazaoTrecho12"
        Me.lblVazaoTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho12.TabIndex = 116
        Me.lblVazaoTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho11
        '
        Me.lblVazaoTrecho11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho11.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho11.Location = New System.Drawing.Point(100, 278)
        Me.lblVazaoTrecho11.Name = "lblVazaoTrecho11"
        Me.lblVazaoTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho11.TabIndex = 115
        Me.lblVazaoTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho11
        '
        Me.lblTrecho11.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho11.Location = New System.Drawing.Point(16, 278)
        Me.lblTrecho11.Name = "lblTrecho11"
        Me.lblTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho11.TabIndex = 114
        Me.lblTrecho11.Text = "Trecho 11"
        Me.lblTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho10
        '
        Me.lblProfFinalTrecho10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho10.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho10.Location = New System.Drawing.Point(416, 255)
        Me.lblProfFinalTrecho10.Name = "lblProfFinalTrecho10"
        Me.lblProfFinalTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho10.TabIndex = 113
        Me.lblProfFinalTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho09
        '
        Me.lblProfFinalTrecho09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho09.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho09.Location = New System.Drawing.Point(416, 232)
        Me.lblProfFinalTrecho09.Name = "lblProfFinalTrecho09"
        Me.lblProfFinalTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho09.TabIndex = 112
        Me.lblProfFinalTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho08
        '
        Me.lblProfFinalTrecho08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho08.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho08.Location = New System.Drawing.Point(416, 209)
        Me.lblProfFinalTrecho08.Name = "lblProfFinalTrecho08"
        Me.lblProfFinalTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho08.TabIndex = 111
        Me.lblProfFinalTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho05
        '
        Me.lblProfFinalTrecho05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho05.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho05.Location = New System.Drawing.Point(416, 140)
        Me.lblProfFinalTrecho05.Name = "lblProfFinalTrecho05"
        Me.lblProfFinalTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho05.TabIndex = 110
        Me.lblProfFinalTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho04
        '
        Me.lblProfFinalTrecho04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho04.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho04.Location = New System.Drawing.Point(416, 117)
        Me.lblProfFinalTrecho04.Name = "lblProfFinalTrecho04"
        Me.lblProfFinalTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho04.TabIndex = 109
        Me.lblProfFinalTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho03
        '
        Me.lblProfFinalTrecho03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho03.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho03.Location = New System.Drawing.Point(416, 94)
        Me.lblProfFinalTrecho03.Name = "lblProfFinalTrecho03"
        Me.lblProfFinalTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho03.TabIndex = 108
        Me.lblProfFinalTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho07
        '
        Me.lblProfFinalTrecho07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho07.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho07.Location = New System.Drawing.Point(416, 186)
        Me.lblProfFinalTrecho07.Name = "lblProfFinalTrecho07"
        Me.lblProfFinalTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho07.TabIndex = 107
        Me.lblProfFinalTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho06
        '
        Me.lblProfFinalTrecho06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho06.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho06.Location = New System.Drawing.Point(416, 163)
        Me.lblProfFinalTrecho06.Name = "lblProfFinalTrecho06"
        Me.lblProfFinalTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho06.TabIndex = 106
        Me.lblProfFinalTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho02
        '
        Me.lblProfFinalTrecho02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho02.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho02.Location = New System.Drawing.Point(416, 71)
        Me.lblProfFinalTrecho02.Name = "lblProfFinalTrecho02"
        Me.lblProfFinalTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho02.TabIndex = 105
        Me.lblProfFinalTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTrecho01
        '
        Me.lblProfFinalTrecho01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho01.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho01.Location = New System.Drawing.Point(416, 48)
        Me.lblProfFinalTrecho01.Name = "lblProfFinalTrecho01"
        Me.lblProfFinalTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTrecho01.TabIndex = 104
        Me.lblProfFinalTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho10
        '
        Me.lblEnergiaResidualTrecho10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho10.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho10.Location = New System.Drawing.Point(337, 255)
        Me.lblEnergiaResidualTrecho10.Name = "lblEnergiaResidualTrecho10"
        Me.lblEnergiaResidualTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho10.TabIndex = 103
        Me.lblEnergiaResidualTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho09
        '
        Me.lblEnergiaResidualTrecho09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho09.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho09.Location = New System.Drawing.Point(337, 232)
        Me.lblEnergiaResidualTrecho09.Name = "lblEnergiaResidualTrecho09"
        Me.lblEnergiaResidualTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho09.TabIndex = 102
        Me.lblEnergiaResidualTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho08
        '
        Me.lblEnergiaResidualTrecho08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho08.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho08.Location = New System.Drawing.Point(337, 209)
        Me.lblEnergiaResidualTrecho08.Name = "lblEnergiaResidualTrecho08"
        Me.lblEnergiaResidualTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho08.TabIndex = 101
        Me.lblEnergiaResidualTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho05
        '
        Me.lblEnergiaResidualTrecho05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho05.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho05.Location = New System.Drawing.Point(337, 140)
        Me.lblEnergiaResidualTrecho05.Name = "lblEnergiaResidualTrecho05"
        Me.lblEnergiaResidualTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho05.TabIndex = 100
        Me.lblEnergiaResidualTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho04
        '
        Me.lblEnergiaResidualTrecho04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho04.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho04.Location = New System.Drawing.Point(337, 117)
        Me.lblEnergiaResidualTrecho04.Name = "lblEnergiaResidualTrecho04"
        Me.lblEnergiaResidualTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho04.TabIndex = 99
        Me.lblEnergiaResidualTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho03
        '
        Me.lblEnergiaResidualTrecho03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho03.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho03.Location = New System.Drawing.Point(337, 94)
        Me.lblEnergiaResidualTrecho03.Name = "lblEnergiaResidualTrecho03"
        Me.lblEnergiaResidualTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho03.TabIndex = 98
        Me.lblEnergiaResidualTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho07
        '
        Me.lblEnergiaResidualTrecho07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho07.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho07.Location = New System.Drawing.Point(337, 186)
        Me.lblEnergiaResidualTrecho07.Name = "lblEnergiaResidualTrecho07"
        Me.lblEnergiaResidualTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho07.TabIndex = 97
        Me.lblEnergiaResidualTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho06
        '
        Me.lblEnergiaResidualTrecho06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho06.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho06.Location = New System.Drawing.Point(337, 163)
        Me.lblEnergiaResidualTrecho06.Name = "lblEnergiaResidualTrecho06"
        Me.lblEnergiaResidualTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho06.TabIndex = 96
        Me.lblEnergiaResidualTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho02
        '
        Me.lblEnergiaResidualTrecho02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho02.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho02.Location = New System.Drawing.Point(337, 71)
        Me.lblEnergiaResidualTrecho02.Name = "lblEnergiaResidualTrecho02"
        Me.lblEnergiaResidualTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho02.TabIndex = 95
        Me.lblEnergiaResidualTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTrecho01
        '
        Me.lblEnergiaResidualTrecho01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTrecho01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTrecho01.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualTrecho01.Location = New System.Drawing.Point(337, 48)
        Me.lblEnergiaResidualTrecho01.Name = "lblEnergiaResidualTrecho01"
        Me.lblEnergiaResidualTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTrecho01.TabIndex = 94
        Me.lblEnergiaResidualTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho10
        '
        Me.lblAlturaTrecho10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho10.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho10.Location = New System.Drawing.Point(258, 255)
        Me.lblAlturaTrecho10.Name = "lblAlturaTrecho10"
        Me.lblAlturaTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho10.TabIndex = 93
        Me.lblAlturaTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho09
        '
        Me.lblAlturaTrecho09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho09.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho09.Location = New System.Drawing.Point(258, 232)
        Me.lblAlturaTrecho09.Name = "lblAlturaTrecho09"
        Me.lblAlturaTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho09.TabIndex = 92
        Me.lblAlturaTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho08
        '
        Me.lblAlturaTrecho08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho08.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho08.Location = New System.Drawing.Point(258, 209)
        Me.lblAlturaTrecho08.Name = "lblAlturaTrecho08"
        Me.lblAlturaTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho08.TabIndex = 91
        Me.lblAlturaTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho05
        '
        Me.lblAlturaTrecho05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho05.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho05.Location = New System.Drawing.Point(258, 140)
        Me.lblAlturaTrecho05.Name = "lblAlturaTrecho05"
        Me.lblAlturaTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho05.TabIndex = 90
        Me.lblAlturaTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho04
        '
        Me.lblAlturaTrecho04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho04.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho04.Location = New System.Drawing.Point(258, 117)
        Me.lblAlturaTrecho04.Name = "lblAlturaTrecho04"
        Me.lblAlturaTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho04.TabIndex = 89
        Me.lblAlturaTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho03
        '
        Me.lblAlturaTrecho03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho03.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho03.Location = New System.Drawing.Point(258, 94)
        Me.lblAlturaTrecho03.Name = "lblAlturaTrecho03"
        Me.lblAlturaTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho03.TabIndex = 88
        Me.lblAlturaTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho07
        '
        Me.lblAlturaTrecho07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho07.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho07.Location = New System.Drawing.Point(258, 186)
        Me.lblAlturaTrecho07.Name = "lblAlturaTrecho07"
        Me.lblAlturaTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho07.TabIndex = 87
        Me.lblAlturaTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho06
        '
        Me.lblAlturaTrecho06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho06.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho06.Location = New System.Drawing.Point(258, 163)
        Me.lblAlturaTrecho06.Name = "lblAlturaTrecho06"
        Me.lblAlturaTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho06.TabIndex = 86
        Me.lblAlturaTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho02
        '
        Me.lblAlturaTrecho02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho02.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho02.Location = New System.Drawing.Point(258, 71)
        Me.lblAlturaTrecho02.Name = "lblAlturaTrecho02"
        Me.lblAlturaTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho02.TabIndex = 85
        Me.lblAlturaTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrecho01
        '
        Me.lblAlturaTrecho01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrecho01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrecho01.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrecho01.Location = New System.Drawing.Point(258, 48)
        Me.lblAlturaTrecho01.Name = "lblAlturaTrecho01"
        Me.lblAlturaTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrecho01.TabIndex = 84
        Me.lblAlturaTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho10
        '
        Me.lblLarguraInicialTrecho10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho10.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho10.Location = New System.Drawing.Point(179, 255)
        Me.lblLarguraInicialTrecho10.Name = "lblLarguraInicialTrecho10"
        Me.lblLarguraInicialTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho10.TabIndex = 83
        Me.lblLarguraInicialTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho09
        '
        Me.lblLarguraInicialTrecho09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho09.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho09.Location = New System.Drawing.Point(179, 232)
        Me.lblLarguraInicialTrecho09.Name = "lblLarguraInicialTrecho09"
        Me.lblLarguraInicialTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho09.TabIndex = 82
        Me.lblLarguraInicialTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho08
        '
        Me.lblLarguraInicialTrecho08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho08.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho08.Location = New System.Drawing.Point(179, 209)
        Me.lblLarguraInicialTrecho08.Name = "lblLarguraInicialTrecho08"
        Me.lblLarguraInicialTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho08.TabIndex = 81
        Me.lblLarguraInicialTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho05
        '
        Me.lblLarguraInicialTrecho05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho05.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho05.Location = New System.Drawing.Point(179, 140)
        Me.lblLarguraInicialTrecho05.Name = "lblLarguraInicialTrecho05"
        Me.lblLarguraInicialTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho05.TabIndex = 80
        Me.lblLarguraInicialTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho04
        '
        Me.lblLarguraInicialTrecho04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho04.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho04.Location = New System.Drawing.Point(179, 117)
        Me.lblLarguraInicialTrecho04.Name = "lblLarguraInicialTrecho04"
        Me.lblLarguraInicialTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho04.TabIndex = 79
        Me.lblLarguraInicialTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho03
        '
        Me.lblLarguraInicialTrecho03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho03.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho03.Location = New System.Drawing.Point(179, 94)
        Me.lblLarguraInicialTrecho03.Name = "lblLarguraInicialTrecho03"
        Me.lblLarguraInicialTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho03.TabIndex = 78
        Me.lblLarguraInicialTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho07
        '
        Me.lblLarguraInicialTrecho07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho07.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho07.Location = New System.Drawing.Point(179, 186)
        Me.lblLarguraInicialTrecho07.Name = "lblLarguraInicialTrecho07"
        Me.lblLarguraInicialTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho07.TabIndex = 77
        Me.lblLarguraInicialTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho06
        '
        Me.lblLarguraInicialTrecho06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho06.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho06.Location = New System.Drawing.Point(179, 163)
        Me.lblLarguraInicialTrecho06.Name = "lblLarguraInicialTrecho06"
        Me.lblLarguraInicialTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho06.TabIndex = 76
        Me.lblLarguraInicialTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho02
        '
        Me.lblLarguraInicialTrecho02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho02.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho02.Location = New System.Drawing.Point(179, 71)
        Me.lblLarguraInicialTrecho02.Name = "lblLarguraInicialTrecho02"
        Me.lblLarguraInicialTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho02.TabIndex = 75
        Me.lblLarguraInicialTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho01
        '
        Me.lblLarguraInicialTrecho01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho01.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho01.Location = New System.Drawing.Point(179, 48)
        Me.lblLarguraInicialTrecho01.Name = "lblLarguraInicialTrecho01"
        Me.lblLarguraInicialTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho01.TabIndex = 74
        Me.lblLarguraInicialTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho10
        '
        Me.lblTrecho10.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho10.Location = New System.Drawing.Point(16, 255)
        Me.lblTrecho10.Name = "lblTrecho10"
        Me.lblTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho10.TabIndex = 73
        Me.lblTrecho10.Text = "Trecho 10"
        Me.lblTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho09
        '
        Me.lblTrecho09.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho09.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho09.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho09.Location = New System.Drawing.Point(16, 232)
        Me.lblTrecho09.Name = "lblTrecho09"
        Me.lblTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho09.TabIndex = 70
        Me.lblTrecho09.Text = "Trecho 09"
        Me.lblTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho08
        '
        Me.lblTrecho08.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho08.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho08.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho08.Location = New System.Drawing.Point(16, 209)
        Me.lblTrecho08.Name = "lblTrecho08"
        Me.lblTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho08.TabIndex = 61
        Me.lblTrecho08.Text = "Trecho 08"
        Me.lblTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho07
        '
        Me.lblTrecho07.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho07.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho07.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho07.Location = New System.Drawing.Point(16, 186)
        Me.lblTrecho07.Name = "lblTrecho07"
        Me.lblTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho07.TabIndex = 58
        Me.lblTrecho07.Text = "Trecho 07"
        Me.lblTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho06
        '
        Me.lblTrecho06.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho06.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho06.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho06.Location = New System.Drawing.Point(16, 163)
        Me.lblTrecho06.Name = "lblTrecho06"
        Me.lblTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho06.TabIndex = 49
        Me.lblTrecho06.Text = "Trecho 06"
        Me.lblTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho05
        '
        Me.lblTrecho05.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho05.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho05.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho05.Location = New System.Drawing.Point(16, 140)
        Me.lblTrecho05.Name = "lblTrecho05"
        Me.lblTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho05.TabIndex = 46
        Me.lblTrecho05.Text = "Trecho 05"
        Me.lblTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho04
        '
        Me.lblTrecho04.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho04.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho04.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho04.Location = New System.Drawing.Point(16, 117)
        Me.lblTrecho04.Name = "lblTrecho04"
        Me.lblTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho04.TabIndex = 37
        Me.lblTrecho04.Text = "Trecho 04"
        Me.lblTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho03
        '
        Me.lblTrecho03.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho03.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho03.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho03.Location = New System.Drawing.Point(16, 94)
        Me.lblTrecho03.Name = "lblTrecho03"
        Me.lblTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho03.TabIndex = 34
        Me.lblTrecho03.Text = "Trecho 03"
        Me.lblTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho10
        '
        Me.lblVazaoTrecho10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho10.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho10.Location = New System.Drawing.Point(100, 255)
        Me.lblVazaoTrecho10.Name = "lblVazaoTrecho10"
        Me.lblVazaoTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho10.TabIndex = 33
        Me.lblVazaoTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho09
        '
        Me.lblVazaoTrecho09.BackColor = System.Drawing.Color.Gainsboro
    End Sub

End Class
