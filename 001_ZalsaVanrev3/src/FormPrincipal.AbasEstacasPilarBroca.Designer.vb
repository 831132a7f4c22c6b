Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrincipal))
        Dim DataGridViewCellStyle530 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle531 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle532 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle533 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle534 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle535 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle536 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle538 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle539 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle540 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle541 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle542 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle543 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle544 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle545 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle546 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle547 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle548 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle549 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle550 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle551 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle552 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle553 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle554 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle530.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle530
        DataGridViewTextBoxColumn35.HeaderText = "Rótulo"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        DataGridViewTextBoxColumn35.Width = 119
        LADO.DataPropertyName = "LADO"
        DataGridViewCellStyle531.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        LADO.DefaultCellStyle = DataGridViewCellStyle531
        LADO.HeaderText = "Lado (cm)"
        LADO.Name = "LADO"
        LADO.Width = 119
        DataGridViewTextBoxColumn37.DataPropertyName = "CUSTO_EMB"
        DataGridViewCellStyle532.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle532
        DataGridViewTextBoxColumn37.HeaderText = "Custo do Embutimento por metro (R$)"
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        DataGridViewTextBoxColumn37.Width = 119
        DataGridViewTextBoxColumn38.DataPropertyName = "AREA"
        DataGridViewCellStyle533.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle533
        DataGridViewTextBoxColumn38.HeaderText = "AREA"
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        DataGridViewTextBoxColumn38.Visible = False
        DataGridViewTextBoxColumn39.DataPropertyName = "PERIMETRO"
        DataGridViewCellStyle534.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle534
        DataGridViewTextBoxColumn39.HeaderText = "PERIMETRO"
        DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        DataGridViewTextBoxColumn39.Visible = False
        '
        'EST_QUADRADABindingSource
        '
        Me.EST_QUADRADABindingSource.DataMember = "EST_QUADRADA"
        Me.EST_QUADRADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Btn_Nova_quadrada
        '
        Me.Btn_Nova_quadrada.Location = New System.Drawing.Point(266, 260)
        Me.Btn_Nova_quadrada.Name = "Btn_Nova_quadrada"
        Me.Btn_Nova_quadrada.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Nova_quadrada.TabIndex = 6
        Me.Btn_Nova_quadrada.Text = "Nova Linha"
        Me.Btn_Nova_quadrada.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.Btn_Al_vaz)
        Me.TabPage25.Controls.Add(Me.Label144)
        Me.TabPage25.Controls.Add(Me.Label145)
        Me.TabPage25.Controls.Add(Me.Label146)
        Me.TabPage25.Controls.Add(Me.Label45)
        Me.TabPage25.Controls.Add(Me.Label41)
        Me.TabPage25.Controls.Add(Me.Label40)
        Me.TabPage25.Controls.Add(Me.PictureBox18)
        Me.TabPage25.Controls.Add(Me.PictureBox19)
        Me.TabPage25.Controls.Add(Me.EST_VAZADADataGridView)
        Me.TabPage25.Controls.Add(Me.Btn_nova_vazada)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage25.TabIndex = 3
        Me.TabPage25.Text = "Estaca Pré Moldada Vazada"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Btn_Al_vaz
        '
        Me.Btn_Al_vaz.Location = New System.Drawing.Point(385, 289)
        Me.Btn_Al_vaz.Name = "Btn_Al_vaz"
        Me.Btn_Al_vaz.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Al_vaz.TabIndex = 31
        Me.Btn_Al_vaz.Text = "Apagar Linha"
        Me.Btn_Al_vaz.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(922, 395)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(104, 13)
        Me.Label144.TabIndex = 30
        Me.Label144.Text = "Cravação da Estaca"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(1052, 395)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(90, 13)
        Me.Label145.TabIndex = 29
        Me.Label145.Text = "Estaca Finalizada"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(795, 395)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(102, 13)
        Me.Label146.TabIndex = 28
        Me.Label146.Text = "Içamento da Estaca"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(750, 30)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(186, 13)
        Me.Label45.TabIndex = 21
        Me.Label45.Text = "Procedimento Executivo das Estacas:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(66, 379)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 13)
        Me.Label41.TabIndex = 20
        Me.Label41.Text = "Diâmetro Interno"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(66, 260)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(88, 13)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "Diâmetro Externo"
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(169, 132)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 10
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(720, 20)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(435, 372)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 9
        Me.PictureBox19.TabStop = False
        '
        'EST_VAZADADataGridView
        '
        Me.EST_VAZADADataGridView.AllowUserToAddRows = False
        Me.EST_VAZADADataGridView.AutoGenerateColumns = False
        Me.EST_VAZADADataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.EST_VAZADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EST_VAZADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.EST_VAZADADataGridView.DataSource = Me.EST_VAZADABindingSource
        Me.EST_VAZADADataGridView.Location = New System.Drawing.Point(20, 20)
        Me.EST_VAZADADataGridView.Name = "EST_VAZADADataGridView"
        Me.EST_VAZADADataGridView.Size = New System.Drawing.Size(519, 220)
        Me.EST_VAZADADataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "ROTULO"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Rótulo"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 119
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "DIAMETRO INT"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Diâmetro Interno (cm)"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 119
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "DIAMETRO EXT"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Diâmetro Externo (cm)"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 119
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "CUSTO_EMB"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Custo do Embutimento por metro (R$)"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 119
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "AREA"
        DataGridViewCellStyle535.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle535
        Me.DataGridViewTextBoxColumn44.HeaderText = "AREA"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Visible = False
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "PERIMETRO"
        DataGridViewCellStyle536.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle536
        Me.DataGridViewTextBoxColumn45.HeaderText = "PERIMETRO"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Visible = False
        '
        'EST_VAZADABindingSource
        '
        Me.EST_VAZADABindingSource.DataMember = "EST_VAZADA"
        Me.EST_VAZADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Btn_nova_vazada
        '
        Me.Btn_nova_vazada.Location = New System.Drawing.Point(385, 260)
        Me.Btn_nova_vazada.Name = "Btn_nova_vazada"
        Me.Btn_nova_vazada.Size = New System.Drawing.Size(154, 23)
        Me.Btn_nova_vazada.TabIndex = 6
        Me.Btn_nova_vazada.Text = "Nova Linha"
        Me.Btn_nova_vazada.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.Btn_Al_raiz)
        Me.TabPage26.Controls.Add(Me.Label150)
        Me.TabPage26.Controls.Add(Me.Label147)
        Me.TabPage26.Controls.Add(Me.Label148)
        Me.TabPage26.Controls.Add(Me.Label149)
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.PictureBox20)
        Me.TabPage26.Controls.Add(Me.PictureBox21)
        Me.TabPage26.Controls.Add(Me.EST_RAIZDataGridView)
        Me.TabPage26.Controls.Add(Me.Btn_nova_raiz)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage26.TabIndex = 7
        Me.TabPage26.Text = "Estaca Raiz"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'Btn_Al_raiz
        '
        Me.Btn_Al_raiz.Location = New System.Drawing.Point(266, 289)
        Me.Btn_Al_raiz.Name = "Btn_Al_raiz"
        Me.Btn_Al_raiz.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Al_raiz.TabIndex = 36
        Me.Btn_Al_raiz.Text = "Apagar Linha"
        Me.Btn_Al_raiz.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(972, 353)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(121, 13)
        Me.Label150.TabIndex = 35
        Me.Label150.Text = "Concretagem da Estaca"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(755, 353)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(145, 13)
        Me.Label147.TabIndex = 34
        Me.Label147.Text = "Posicionamento da Armadura"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(1148, 353)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(90, 13)
        Me.Label148.TabIndex = 33
        Me.Label148.Text = "Estaca Finalizada"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(577, 353)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(110, 13)
        Me.Label149.TabIndex = 32
        Me.Label149.Text = "Perfuração da Estaca"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(490, 30)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(186, 13)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "Procedimento Executivo das Estacas:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(76, 265)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 13)
        Me.Label42.TabIndex = 19
        Me.Label42.Text = "Diâmetro"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(169, 132)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 10
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(480, 20)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(800, 330)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 9
        Me.PictureBox21.TabStop = False
        '
        'EST_RAIZDataGridView
        '
        Me.EST_RAIZDataGridView.AllowUserToAddRows = False
        Me.EST_RAIZDataGridView.AutoGenerateColumns = False
        Me.EST_RAIZDataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.EST_RAIZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EST_RAIZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50})
        Me.EST_RAIZDataGridView.DataSource = Me.EST_RAIZBindingSource
        Me.EST_RAIZDataGridView.Location = New System.Drawing.Point(20, 20)
        Me.EST_RAIZDataGridView.Name = "EST_RAIZDataGridView"
        Me.EST_RAIZDataGridView.Size = New System.Drawing.Size(400, 220)
        Me.EST_RAIZDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "ROTULO"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Rótulo"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 119
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DIAMETRO"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Diâmetro (cm)"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 119
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "CUSTO_EMB"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Custo do Embutimento por metro (R$)"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 119
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "AREA"
        DataGridViewCellStyle538.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle538
        Me.DataGridViewTextBoxColumn49.HeaderText = "AREA"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "PERIMETRO"
        DataGridViewCellStyle539.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle539
        Me.DataGridViewTextBoxColumn50.HeaderText = "PERIMETRO"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'EST_RAIZBindingSource
        '
        Me.EST_RAIZBindingSource.DataMember = "EST_RAIZ"
        Me.EST_RAIZBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Btn_nova_raiz
        '
        Me.Btn_nova_raiz.Location = New System.Drawing.Point(266, 260)
        Me.Btn_nova_raiz.Name = "Btn_nova_raiz"
        Me.Btn_nova_raiz.Size = New System.Drawing.Size(154, 23)
        Me.Btn_nova_raiz.TabIndex = 6
        Me.Btn_nova_raiz.Text = "Nova Linha"
        Me.Btn_nova_raiz.UseVisualStyleBackColor = True
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.Btn_Al_lama)
        Me.TabPage27.Controls.Add(Me.Label155)
        Me.TabPage27.Controls.Add(Me.Label151)
        Me.TabPage27.Controls.Add(Me.Label152)
        Me.TabPage27.Controls.Add(Me.Label153)
        Me.TabPage27.Controls.Add(Me.Label154)
        Me.TabPage27.Controls.Add(Me.Label47)
        Me.TabPage27.Controls.Add(Me.Label43)
        Me.TabPage27.Controls.Add(Me.PictureBox22)
        Me.TabPage27.Controls.Add(Me.PictureBox23)
        Me.TabPage27.Controls.Add(Me.EST_LAMADataGridView)
        Me.TabPage27.Controls.Add(Me.Btn_nova_lama)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage27.TabIndex = 5
        Me.TabPage27.Text = "Estaca Escavada com Lama"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'Btn_Al_lama
        '
        Me.Btn_Al_lama.Location = New System.Drawing.Point(266, 289)
        Me.Btn_Al_lama.Name = "Btn_Al_lama"
        Me.Btn_Al_lama.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Al_lama.TabIndex = 42
        Me.Btn_Al_lama.Text = "Apagar Linha"
        Me.Btn_Al_lama.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(704, 353)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(130, 13)
        Me.Label155.TabIndex = 41
        Me.Label155.Text = "Preenchimento com Lama"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(1055, 353)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(121, 13)
        Me.Label151.TabIndex = 40
        Me.Label151.Text = "Concretagem da Estaca"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(880, 353)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(145, 13)
        Me.Label152.TabIndex = 39
        Me.Label152.Text = "Posicionamento da Armadura"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(1200, 353)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(90, 13)
        Me.Label153.TabIndex = 38
        Me.Label153.Text = "Estaca Finalizada"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(528, 353)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(110, 13)
        Me.Label154.TabIndex = 37
        Me.Label154.Text = "Perfuração da Estaca"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(490, 30)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(186, 13)
        Me.Label47.TabIndex = 21
        Me.Label47.Text = "Procedimento Executivo das Estacas:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(76, 265)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 13)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "Diâmetro"
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(169, 132)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 10
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(480, 20)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(800, 330)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 9
        Me.PictureBox23.TabStop = False
        '
        'EST_LAMADataGridView
        '
        Me.EST_LAMADataGridView.AllowUserToAddRows = False
        Me.EST_LAMADataGridView.AutoGenerateColumns = False
        Me.EST_LAMADataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.EST_LAMADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EST_LAMADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn381, Me.DataGridViewTextBoxColumn382, Me.DataGridViewTextBoxColumn383})
        Me.EST_LAMADataGridView.DataSource = Me.EST_LAMABindingSource
        Me.EST_LAMADataGridView.Location = New System.Drawing.Point(20, 20)
        Me.EST_LAMADataGridView.Name = "EST_LAMADataGridView"
        Me.EST_LAMADataGridView.Size = New System.Drawing.Size(400, 220)
        Me.EST_LAMADataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "ROTULO"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Rótulo"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 119
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "DIAMETRO"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Diâmetro (cm)"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 119
        '
        'DataGridViewTextBoxColumn381
        '
        Me.DataGridViewTextBoxColumn381.DataPropertyName = "CUSTO_EMB"
        Me.DataGridViewTextBoxColumn381.HeaderText = "Custo do Embutimento por metro (R$)"
        Me.DataGridViewTextBoxColumn381.Name = "DataGridViewTextBoxColumn381"
        Me.DataGridViewTextBoxColumn381.Width = 119
        '
        'DataGridViewTextBoxColumn382
        '
        Me.DataGridViewTextBoxColumn382.DataPropertyName = "AREA"
        DataGridViewCellStyle540.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn382.DefaultCellStyle = DataGridViewCellStyle540
        Me.DataGridViewTextBoxColumn382.HeaderText = "AREA"
        Me.DataGridViewTextBoxColumn382.Name = "DataGridViewTextBoxColumn382"
        Me.DataGridViewTextBoxColumn382.Visible = False
        '
        'DataGridViewTextBoxColumn383
        '
        Me.DataGridViewTextBoxColumn383.DataPropertyName = "PERIMETRO"
        DataGridViewCellStyle541.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn383.DefaultCellStyle = DataGridViewCellStyle541
        Me.DataGridViewTextBoxColumn383.HeaderText = "PERIMETRO"
        Me.DataGridViewTextBoxColumn383.Name = "DataGridViewTextBoxColumn383"
        Me.DataGridViewTextBoxColumn383.Visible = False
        '
        'EST_LAMABindingSource
        '
        Me.EST_LAMABindingSource.DataMember = "EST_LAMA"
        Me.EST_LAMABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Btn_nova_lama
        '
        Me.Btn_nova_lama.Location = New System.Drawing.Point(266, 260)
        Me.Btn_nova_lama.Name = "Btn_nova_lama"
        Me.Btn_nova_lama.Size = New System.Drawing.Size(154, 23)
        Me.Btn_nova_lama.TabIndex = 6
        Me.Btn_nova_lama.Text = "Nova Linha"
        Me.Btn_nova_lama.UseVisualStyleBackColor = True
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.Btn_Al_micro)
        Me.TabPage28.Controls.Add(Me.Label156)
        Me.TabPage28.Controls.Add(Me.Label158)
        Me.TabPage28.Controls.Add(Me.Label159)
        Me.TabPage28.Controls.Add(Me.Label49)
        Me.TabPage28.Controls.Add(Me.Label44)
        Me.TabPage28.Controls.Add(Me.PictureBox24)
        Me.TabPage28.Controls.Add(Me.PictureBox25)
        Me.TabPage28.Controls.Add(Me.EST_MICRODataGridView)
        Me.TabPage28.Controls.Add(Me.Btn_nova_micro)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage28.TabIndex = 6
        Me.TabPage28.Text = "Microestaca"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'Btn_Al_micro
        '
        Me.Btn_Al_micro.Location = New System.Drawing.Point(266, 289)
        Me.Btn_Al_micro.Name = "Btn_Al_micro"
        Me.Btn_Al_micro.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Al_micro.TabIndex = 39
        Me.Btn_Al_micro.Text = "Apagar Linha"
        Me.Btn_Al_micro.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(917, 353)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(121, 13)
        Me.Label156.TabIndex = 38
        Me.Label156.Text = "Concretagem da Estaca"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(1056, 353)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(90, 13)
        Me.Label158.TabIndex = 37
        Me.Label158.Text = "Estaca Finalizada"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(790, 353)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(110, 13)
        Me.Label159.TabIndex = 36
        Me.Label159.Text = "Perfuração da Estaca"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(490, 30)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(186, 13)
        Me.Label49.TabIndex = 21
        Me.Label49.Text = "Procedimento Executivo das Estacas:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(76, 265)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 13)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "Diâmetro"
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(169, 132)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 10
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(480, 20)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(800, 330)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox25.TabIndex = 9
        Me.PictureBox25.TabStop = False
        '
        'EST_MICRODataGridView
        '
        Me.EST_MICRODataGridView.AllowUserToAddRows = False
        Me.EST_MICRODataGridView.AutoGenerateColumns = False
        Me.EST_MICRODataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.EST_MICRODataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EST_MICRODataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn384, Me.DataGridViewTextBoxColumn385, Me.DataGridViewTextBoxColumn386, Me.DataGridViewTextBoxColumn387, Me.DataGridViewTextBoxColumn388})
        Me.EST_MICRODataGridView.DataSource = Me.EST_MICROBindingSource
        Me.EST_MICRODataGridView.Location = New System.Drawing.Point(20, 20)
        Me.EST_MICRODataGridView.Name = "EST_MICRODataGridView"
        Me.EST_MICRODataGridView.Size = New System.Drawing.Size(400, 220)
        Me.EST_MICRODataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn384
        '
        Me.DataGridViewTextBoxColumn384.DataPropertyName = "ROTULO"
        Me.DataGridViewTextBoxColumn384.HeaderText = "Rótulo"
        Me.DataGridViewTextBoxColumn384.Name = "DataGridViewTextBoxColumn384"
        Me.DataGridViewTextBoxColumn384.Width = 119
        '
        'DataGridViewTextBoxColumn385
        '
        Me.DataGridViewTextBoxColumn385.DataPropertyName = "DIAMETRO"
        Me.DataGridViewTextBoxColumn385.HeaderText = "Diâmetro (cm)"
        Me.DataGridViewTextBoxColumn385.Name = "DataGridViewTextBoxColumn385"
        Me.DataGridViewTextBoxColumn385.Width = 119
        '
        'DataGridViewTextBoxColumn386
        '
        Me.DataGridViewTextBoxColumn386.DataPropertyName = "CUSTO_EMB"
        Me.DataGridViewTextBoxColumn386.HeaderText = "Custo do Embutimento por metro (R$)"
        Me.DataGridViewTextBoxColumn386.Name = "DataGridViewTextBoxColumn386"
        Me.DataGridViewTextBoxColumn386.Width = 119
        '
        'DataGridViewTextBoxColumn387
        '
        Me.DataGridViewTextBoxColumn387.DataPropertyName = "AREA"
        DataGridViewCellStyle542.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn387.DefaultCellStyle = DataGridViewCellStyle542
        Me.DataGridViewTextBoxColumn387.HeaderText = "AREA"
        Me.DataGridViewTextBoxColumn387.Name = "DataGridViewTextBoxColumn387"
        Me.DataGridViewTextBoxColumn387.Visible = False
        '
        'DataGridViewTextBoxColumn388
        '
        Me.DataGridViewTextBoxColumn388.DataPropertyName = "PERIMETRO"
        DataGridViewCellStyle543.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn388.DefaultCellStyle = DataGridViewCellStyle543
        Me.DataGridViewTextBoxColumn388.HeaderText = "PERIMETRO"
        Me.DataGridViewTextBoxColumn388.Name = "DataGridViewTextBoxColumn388"
        Me.DataGridViewTextBoxColumn388.Visible = False
        '
        'EST_MICROBindingSource
        '
        Me.EST_MICROBindingSource.DataMember = "EST_MICRO"
        Me.EST_MICROBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Btn_nova_micro
        '
        Me.Btn_nova_micro.Location = New System.Drawing.Point(266, 260)
        Me.Btn_nova_micro.Name = "Btn_nova_micro"
        Me.Btn_nova_micro.Size = New System.Drawing.Size(154, 23)
        Me.Btn_nova_micro.TabIndex = 6
        Me.Btn_nova_micro.Text = "Nova Linha"
        Me.Btn_nova_micro.UseVisualStyleBackColor = True
        '
        'tab_resultados
        '
        Me.tab_resultados.Controls.Add(Me.TABS)
        Me.tab_resultados.Location = New System.Drawing.Point(4, 22)
        Me.tab_resultados.Name = "tab_resultados"
        Me.tab_resultados.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_resultados.Size = New System.Drawing.Size(1346, 683)
        Me.tab_resultados.TabIndex = 2
        Me.tab_resultados.Text = "Cargas de Pilares / Cálculos"
        Me.tab_resultados.UseVisualStyleBackColor = True
        '
        'TABS
        '
        Me.TABS.Controls.Add(Me.TabPage1)
        Me.TABS.Controls.Add(Me.TabPage2)
        Me.TABS.Controls.Add(Me.TabPage3)
        Me.TABS.Controls.Add(Me.TabPage4)
        Me.TABS.Controls.Add(Me.TabPage5)
        Me.TABS.Controls.Add(Me.TabPage6)
        Me.TABS.Controls.Add(Me.TabPage7)
        Me.TABS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TABS.Location = New System.Drawing.Point(3, 3)
        Me.TABS.Name = "TABS"
        Me.TABS.SelectedIndex = 0
        Me.TABS.Size = New System.Drawing.Size(1340, 677)
        Me.TABS.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.SOMA_BROCA)
        Me.TabPage1.Controls.Add(Me.SOL_BROCADataGridView)
        Me.TabPage1.Controls.Add(Me.PILARES_CARGAS_DGV_BROCA)
        Me.TabPage1.Controls.Add(Me.ENT_BROCADataGridView)
        Me.TabPage1.Controls.Add(Me.LABEL_01)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ADICIONA_PILAR_BROCA)
        Me.TabPage1.Controls.Add(Me.CKB_BROCA_P)
        Me.TabPage1.Controls.Add(Me.CKB_BROCA_L)
        Me.TabPage1.Controls.Add(Me.CALCULAR_BROCA)
        Me.TabPage1.Controls.Add(Me.APAGA_PILAR_BROCA)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Estaca Broca"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(657, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(61, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "Custo Total"
        '
        'SOMA_BROCA
        '
        Me.SOMA_BROCA.Location = New System.Drawing.Point(657, 42)
        Me.SOMA_BROCA.Name = "SOMA_BROCA"
        Me.SOMA_BROCA.Size = New System.Drawing.Size(108, 20)
        Me.SOMA_BROCA.TabIndex = 4
        Me.SOMA_BROCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SOL_BROCADataGridView
        '
        Me.SOL_BROCADataGridView.AllowUserToAddRows = False
        Me.SOL_BROCADataGridView.AllowUserToResizeColumns = False
        Me.SOL_BROCADataGridView.AllowUserToResizeRows = False
        Me.SOL_BROCADataGridView.AutoGenerateColumns = False
        Me.SOL_BROCADataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle544.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle544.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle544.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle544.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle544.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle544.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SOL_BROCADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle544
        Me.SOL_BROCADataGridView.ColumnHeadersHeight = 50
        Me.SOL_BROCADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SOL_BROCADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134})
        Me.SOL_BROCADataGridView.DataSource = Me.SOL_BROCABindingSource
        DataGridViewCellStyle545.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle545.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle545.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle545.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle545.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle545.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SOL_BROCADataGridView.DefaultCellStyle = DataGridViewCellStyle545
        Me.SOL_BROCADataGridView.Location = New System.Drawing.Point(657, 68)
        Me.SOL_BROCADataGridView.Name = "SOL_BROCADataGridView"
        DataGridViewCellStyle546.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle546.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle546.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle546.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle546.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle546.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SOL_BROCADataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle546
        Me.SOL_BROCADataGridView.RowHeadersVisible = False
        Me.SOL_BROCADataGridView.RowHeadersWidth = 4
        Me.SOL_BROCADataGridView.Size = New System.Drawing.Size(669, 373)
        Me.SOL_BROCADataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "ROT_CALC"
        Me.DataGridViewTextBoxColumn128.HeaderText = "Rótulo Calculado"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.ReadOnly = True
        Me.DataGridViewTextBoxColumn128.Width = 60
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "EMBUT_CALC"
        Me.DataGridViewTextBoxColumn129.HeaderText = "Embutimento Calculado (m) "
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.ReadOnly = True
        Me.DataGridViewTextBoxColumn129.Width = 80
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "QNTD_CALC"
        Me.DataGridViewTextBoxColumn130.HeaderText = "Quantidade de Estacas Calculada"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.ReadOnly = True
        Me.DataGridViewTextBoxColumn130.Width = 120
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "BLOCO"
        Me.DataGridViewTextBoxColumn131.HeaderText = "Bloco Referente "
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.ReadOnly = True
        Me.DataGridViewTextBoxColumn131.Width = 75
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "FSD/FRD"
        Me.DataGridViewTextBoxColumn132.HeaderText = "Carga Solicitante / Carga Resistente "
        Me.DataGridViewTextBoxColumn132.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.ReadOnly = True
        Me.DataGridViewTextBoxColumn132.Width = 120
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "C_EST/C_GEO"
        Me.DataGridViewTextBoxColumn133.HeaderText = "Carga Solicitante / Capacidade Estrutural "
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.ReadOnly = True
        Me.DataGridViewTextBoxColumn133.Width = 120
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "CUSTO"
        Me.DataGridViewTextBoxColumn134.HeaderText = "Preço Total (R$)"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.ReadOnly = True
        Me.DataGridViewTextBoxColumn134.Width = 90
        '
        'SOL_BROCABindingSource
        '
        Me.SOL_BROCABindingSource.DataMember = "SOL_BROCA"
        Me.SOL_BROCABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'PILARES_CARGAS_DGV_BROCA
        '
        Me.PILARES_CARGAS_DGV_BROCA.AllowUserToAddRows = False
        Me.PILARES_CARGAS_DGV_BROCA.AllowUserToResizeColumns = False
        Me.PILARES_CARGAS_DGV_BROCA.AllowUserToResizeRows = False
        Me.PILARES_CARGAS_DGV_BROCA.AutoGenerateColumns = False
        Me.PILARES_CARGAS_DGV_BROCA.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle547.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle547.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle547.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle547.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle547.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle547.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PILARES_CARGAS_DGV_BROCA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle547
        Me.PILARES_CARGAS_DGV_BROCA.ColumnHeadersHeight = 50
        Me.PILARES_CARGAS_DGV_BROCA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PILARES_CARGAS_DGV_BROCA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127})
        Me.PILARES_CARGAS_DGV_BROCA.DataSource = Me.PILARES_CARGASBindingSource
        DataGridViewCellStyle548.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle548.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle548.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle548.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle548.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle548.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PILARES_CARGAS_DGV_BROCA.DefaultCellStyle = DataGridViewCellStyle548
        Me.PILARES_CARGAS_DGV_BROCA.Location = New System.Drawing.Point(6, 68)
        Me.PILARES_CARGAS_DGV_BROCA.Name = "PILARES_CARGAS_DGV_BROCA"
        DataGridViewCellStyle549.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle549.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle549.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle549.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle549.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle549.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PILARES_CARGAS_DGV_BROCA.RowHeadersDefaultCellStyle = DataGridViewCellStyle549
        Me.PILARES_CARGAS_DGV_BROCA.RowHeadersWidth = 15
        Me.PILARES_CARGAS_DGV_BROCA.Size = New System.Drawing.Size(374, 373)
        Me.PILARES_CARGAS_DGV_BROCA.TabIndex = 3
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "PILAR"
        DataGridViewCellStyle550.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn123.DefaultCellStyle = DataGridViewCellStyle550
        Me.DataGridViewTextBoxColumn123.HeaderText = "Rótulo do Pilar "
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.Width = 80
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "CARGA_VERTICAL"
        DataGridViewCellStyle551.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn124.DefaultCellStyle = DataGridViewCellStyle551
        Me.DataGridViewTextBoxColumn124.HeaderText = "Carga Vertical (tf)"
        Me.DataGridViewTextBoxColumn124.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Width = 70
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "MOMENTO_X"
        Me.DataGridViewTextBoxColumn125.HeaderText = "Momento na direção ""X"" (tf.m)"
        Me.DataGridViewTextBoxColumn125.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Width = 75
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "MOMENTO_Y"
        Me.DataGridViewTextBoxColumn126.HeaderText = "Momento na direção ""Y"" (tf.m)"
        Me.DataGridViewTextBoxColumn126.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.Width = 75
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn127.HeaderText = "Furo "
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn127.Width = 57
        '
        'PILARES_CARGASBindingSource
        '
        Me.PILARES_CARGASBindingSource.DataMember = "PILARES_CARGAS"
        Me.PILARES_CARGASBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'ENT_BROCADataGridView
        '
        Me.ENT_BROCADataGridView.AllowUserToAddRows = False
        Me.ENT_BROCADataGridView.AllowUserToResizeColumns = False
        Me.ENT_BROCADataGridView.AllowUserToResizeRows = False
        Me.ENT_BROCADataGridView.AutoGenerateColumns = False
        Me.ENT_BROCADataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle552.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle552.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle552.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle552.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle552.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle552.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ENT_BROCADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle552
        Me.ENT_BROCADataGridView.ColumnHeadersHeight = 50
        Me.ENT_BROCADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ENT_BROCADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JJS, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122})
        Me.ENT_BROCADataGridView.DataSource = Me.ENT_BROCABindingSource
        DataGridViewCellStyle553.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle553.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle553.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle553.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle553.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle553.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ENT_BROCADataGridView.DefaultCellStyle = DataGridViewCellStyle553
        Me.ENT_BROCADataGridView.Location = New System.Drawing.Point(386, 68)
        Me.ENT_BROCADataGridView.Name = "ENT_BROCADataGridView"
        DataGridViewCellStyle554.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle554.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle554.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle554.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle554.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle554.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ENT_BROCADataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle554
        Me.ENT_BROCADataGridView.RowHeadersVisible = False
        Me.ENT_BROCADataGridView.RowHeadersWidth = 4
        Me.ENT_BROCADataGridView.Size = New System.Drawing.Size(267, 373)
        Me.ENT_BROCADataGridView.TabIndex = 3
        '
        'JJS
        '
        Me.JJS.DataPropertyName = "ROT_ADOT"
        Me.JJS.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.JJS.HeaderText = "Rótulo Desejado"
        Me.JJS.Name = "JJS"
        Me.JJS.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.JJS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.JJS.Width = 83
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "EMB_ADOT"
        Me.DataGridViewTextBoxColumn120.HeaderText = "Embutimento Desejado (m) "
        Me.DataGridViewTextBoxColumn120.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn120.Width = 80
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "QNTD_ADOT"
        Me.DataGridViewTextBoxColumn121.HeaderText = "Quantidade de Estacas Desejada"
        Me.DataGridViewTextBoxColumn121.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.Width = 101
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "BLOCO_ADOT"
        Me.DataGridViewTextBoxColumn122.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn122.HeaderText = "Bloco Adotado"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn122.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn122.Visible = False
        Me.DataGridViewTextBoxColumn122.Width = 80
        '
        'ENT_BROCABindingSource
        '
        Me.ENT_BROCABindingSource.DataMember = "ENT_BROCA"
        Me.ENT_BROCABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'LABEL_01
        '
        Me.LABEL_01.AutoSize = True
        Me.LABEL_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABEL_01.ForeColor = System.Drawing.Color.Red
        Me.LABEL_01.Location = New System.Drawing.Point(386, 121)
        Me.LABEL_01.Name = "LABEL_01"
        Me.LABEL_01.Size = New System.Drawing.Size(754, 13)
        Me.LABEL_01.TabIndex = 29
        Me.LABEL_01.Text = "PARA CALCULAR A SOLUÇÃO EM ESTACA BROCA DEFINA INICIALMENTE ALGUMAS GEOMETRIAS DE S" & _
    "EÇÃO TRANSVERSAL "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PAD_QTD_BROCA)
        Me.GroupBox1.Controls.Add(Me.PAD_EMBUT_BROCA)
        Me.GroupBox1.Controls.Add(Me.PAD_ROTULO_BROCA)
        Me.GroupBox1.Location = New System.Drawing.Point(386, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(267, 62)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Valores Padronizados de:"
        '
        'PAD_QTD_BROCA
        '
        Me.PAD_QTD_BROCA.Location = New System.Drawing.Point(165, 36)
        Me.PAD_QTD_BROCA.Name = "PAD_QTD_BROCA"
        Me.PAD_QTD_BROCA.Size = New System.Drawing.Size(102, 20)
        Me.PAD_QTD_BROCA.TabIndex = 3
        Me.PAD_QTD_BROCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_EMBUT_BROCA
        '
        Me.PAD_EMBUT_BROCA.Location = New System.Drawing.Point(86, 36)
        Me.PAD_EMBUT_BROCA.Name = "PAD_EMBUT_BROCA"
        Me.PAD_EMBUT_BROCA.Size = New System.Drawing.Size(73, 20)
        Me.PAD_EMBUT_BROCA.TabIndex = 2
        Me.PAD_EMBUT_BROCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_ROTULO_BROCA
        '
        Me.PAD_ROTULO_BROCA.FormattingEnabled = True
        Me.PAD_ROTULO_BROCA.Location = New System.Drawing.Point(0, 35)
        Me.PAD_ROTULO_BROCA.Name = "PAD_ROTULO_BROCA"
        Me.PAD_ROTULO_BROCA.Size = New System.Drawing.Size(80, 21)
        Me.PAD_ROTULO_BROCA.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(398, 459)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(341, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Considerações quanto ao Cálculo da Capacidade de Carga da Estaca:"
        '
        'ADICIONA_PILAR_BROCA
        '
        Me.ADICIONA_PILAR_BROCA.Location = New System.Drawing.Point(6, 449)
        Me.ADICIONA_PILAR_BROCA.Name = "ADICIONA_PILAR_BROCA"
        Me.ADICIONA_PILAR_BROCA.Size = New System.Drawing.Size(374, 23)
        Me.ADICIONA_PILAR_BROCA.TabIndex = 6
        Me.ADICIONA_PILAR_BROCA.Text = "Adicionar Linha"
        Me.ADICIONA_PILAR_BROCA.UseVisualStyleBackColor = True
        '
        'CKB_BROCA_P
        '
        Me.CKB_BROCA_P.AutoSize = True
        Me.CKB_BROCA_P.Checked = True
        Me.CKB_BROCA_P.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_BROCA_P.Location = New System.Drawing.Point(546, 485)
        Me.CKB_BROCA_P.Name = "CKB_BROCA_P"
        Me.CKB_BROCA_P.Size = New System.Drawing.Size(127, 17)
        Me.CKB_BROCA_P.TabIndex = 5
        Me.CKB_BROCA_P.Text = "Resistência de Ponta"
        Me.CKB_BROCA_P.UseVisualStyleBackColor = True
        '
        'CKB_BROCA_L
        '
        Me.CKB_BROCA_L.AutoSize = True
        Me.CKB_BROCA_L.Checked = True
        Me.CKB_BROCA_L.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_BROCA_L.Location = New System.Drawing.Point(401, 485)
        Me.CKB_BROCA_L.Name = "CKB_BROCA_L"
        Me.CKB_BROCA_L.Size = New System.Drawing.Size(119, 17)
        Me.CKB_BROCA_L.TabIndex = 4
        Me.CKB_BROCA_L.Text = "Resistência Lateral "
        Me.CKB_BROCA_L.UseVisualStyleBackColor = True
        '
        'CALCULAR_BROCA
        '
        Me.CALCULAR_BROCA.BackColor = System.Drawing.Color.Transparent
        Me.CALCULAR_BROCA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CALCULAR_BROCA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CALCULAR_BROCA.Location = New System.Drawing.Point(168, 531)
        Me.CALCULAR_BROCA.Name = "CALCULAR_BROCA"
        Me.CALCULAR_BROCA.Size = New System.Drawing.Size(212, 23)
        Me.CALCULAR_BROCA.TabIndex = 3
        Me.CALCULAR_BROCA.Text = "Calcular"
        Me.CALCULAR_BROCA.UseVisualStyleBackColor = False
        '
        'APAGA_PILAR_BROCA
        '
        Me.APAGA_PILAR_BROCA.Location = New System.Drawing.Point(6, 485)
        Me.APAGA_PILAR_BROCA.Name = "APAGA_PILAR_BROCA"
        Me.APAGA_PILAR_BROCA.Size = New System.Drawing.Size(374, 23)
        Me.APAGA_PILAR_BROCA.TabIndex = 30
        Me.APAGA_PILAR_BROCA.Text = "Apagar Linha"
        Me.APAGA_PILAR_BROCA.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.SOMA_HELICE)
        Me.TabPage2.Controls.Add(Me.SOL_HELICEDataGridView)
        Me.TabPage2.Controls.Add(Me.ENT_HELICEDataGridView)
        Me.TabPage2.Controls.Add(Me.PILARES_CARGAS_DGV_HELICE)
        Me.TabPage2.Controls.Add(Me.APAGA_PILAR_HELICE)
        Me.TabPage2.Controls.Add(Me.LABEL_02)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.ADICIONA_PILAR_HELICE)
        Me.TabPage2.Controls.Add(Me.CKB_HELICE_P)
    End Sub

End Class
