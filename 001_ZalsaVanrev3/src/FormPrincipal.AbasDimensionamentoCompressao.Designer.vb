Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'LABEL_07
        '
        Me.LABEL_07.Size = New System.Drawing.Size(748, 13)
        Me.LABEL_07.TabIndex = 23
        Me.LABEL_07.Text = "PARA CALCULAR A SOLUÇÃO EM MICROESTACA DEFINA INICIALMENTE ALGUMAS GEOMETRIAS DE S" &
    "EÇÃO TRANSVERSAL "
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PAD_QTD_MICRO)
        Me.GroupBox7.Controls.Add(Me.PAD_EMBUT_MICRO)
        Me.GroupBox7.Controls.Add(Me.PAD_ROTULO_MICRO)
        Me.GroupBox7.Location = New System.Drawing.Point(386, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(267, 62)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Valores Padronizados de:"
        '
        'PAD_QTD_MICRO
        '
        Me.PAD_QTD_MICRO.Location = New System.Drawing.Point(165, 36)
        Me.PAD_QTD_MICRO.Name = "PAD_QTD_MICRO"
        Me.PAD_QTD_MICRO.Size = New System.Drawing.Size(102, 20)
        Me.PAD_QTD_MICRO.TabIndex = 3
        Me.PAD_QTD_MICRO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_EMBUT_MICRO
        '
        Me.PAD_EMBUT_MICRO.Location = New System.Drawing.Point(86, 36)
        Me.PAD_EMBUT_MICRO.Name = "PAD_EMBUT_MICRO"
        Me.PAD_EMBUT_MICRO.Size = New System.Drawing.Size(73, 20)
        Me.PAD_EMBUT_MICRO.TabIndex = 2
        Me.PAD_EMBUT_MICRO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_ROTULO_MICRO
        '
        Me.PAD_ROTULO_MICRO.FormattingEnabled = True
        Me.PAD_ROTULO_MICRO.Location = New System.Drawing.Point(0, 35)
        Me.PAD_ROTULO_MICRO.Name = "PAD_ROTULO_MICRO"
        Me.PAD_ROTULO_MICRO.Size = New System.Drawing.Size(80, 21)
        Me.PAD_ROTULO_MICRO.TabIndex = 0
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(398, 459)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(341, 13)
        Me.Label84.TabIndex = 16
        Me.Label84.Text = "Considerações quanto ao Cálculo da Capacidade de Carga da Estaca:"
        '
        'ADICIONA_PILAR_MICRO
        '
        Me.ADICIONA_PILAR_MICRO.Location = New System.Drawing.Point(6, 449)
        Me.ADICIONA_PILAR_MICRO.Name = "ADICIONA_PILAR_MICRO"
        Me.ADICIONA_PILAR_MICRO.Size = New System.Drawing.Size(374, 23)
        Me.ADICIONA_PILAR_MICRO.TabIndex = 15
        Me.ADICIONA_PILAR_MICRO.Text = "Adicionar Linha"
        Me.ADICIONA_PILAR_MICRO.UseVisualStyleBackColor = True
        '
        'CKB_MICRO_P
        '
        Me.CKB_MICRO_P.AutoSize = True
        Me.CKB_MICRO_P.Checked = True
        Me.CKB_MICRO_P.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_MICRO_P.Location = New System.Drawing.Point(546, 485)
        Me.CKB_MICRO_P.Name = "CKB_MICRO_P"
        Me.CKB_MICRO_P.Size = New System.Drawing.Size(127, 17)
        Me.CKB_MICRO_P.TabIndex = 14
        Me.CKB_MICRO_P.Text = "Resistência de Ponta"
        Me.CKB_MICRO_P.UseVisualStyleBackColor = True
        '
        'CKB_MICRO_L
        '
        Me.CKB_MICRO_L.AutoSize = True
        Me.CKB_MICRO_L.Checked = True
        Me.CKB_MICRO_L.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_MICRO_L.Location = New System.Drawing.Point(401, 485)
        Me.CKB_MICRO_L.Name = "CKB_MICRO_L"
        Me.CKB_MICRO_L.Size = New System.Drawing.Size(119, 17)
        Me.CKB_MICRO_L.TabIndex = 12
        Me.CKB_MICRO_L.Text = "Resistência Lateral "
        Me.CKB_MICRO_L.UseVisualStyleBackColor = True
        '
        'CALCULAR_MICRO
        '
        Me.CALCULAR_MICRO.BackColor = System.Drawing.Color.Transparent
        Me.CALCULAR_MICRO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CALCULAR_MICRO.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CALCULAR_MICRO.Location = New System.Drawing.Point(168, 531)
        Me.CALCULAR_MICRO.Name = "CALCULAR_MICRO"
        Me.CALCULAR_MICRO.Size = New System.Drawing.Size(212, 23)
        Me.CALCULAR_MICRO.TabIndex = 10
        Me.CALCULAR_MICRO.Text = "Calcular"
        Me.CALCULAR_MICRO.UseVisualStyleBackColor = False
        '
        'Btn_calc_micro
        '
        Me.Btn_calc_micro.Location = New System.Drawing.Point(239, 295)
        Me.Btn_calc_micro.Name = "Btn_calc_micro"
        Me.Btn_calc_micro.Size = New System.Drawing.Size(75, 23)
        Me.Btn_calc_micro.TabIndex = 3
        Me.Btn_calc_micro.Text = "Calcular"
        Me.Btn_calc_micro.UseVisualStyleBackColor = True
        '
        'tab_dimen
        '
        Me.tab_dimen.Controls.Add(Me.TabControl2)
        Me.tab_dimen.Location = New System.Drawing.Point(4, 22)
        Me.tab_dimen.Name = "tab_dimen"
        Me.tab_dimen.Size = New System.Drawing.Size(1346, 683)
        Me.tab_dimen.TabIndex = 3
        Me.tab_dimen.Text = "Dimensionamento"
        Me.tab_dimen.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.BLOCO)
        Me.TabControl2.Controls.Add(Me.Cap_Carga)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1346, 683)
        Me.TabControl2.TabIndex = 0
        '
        'BLOCO
        '
        Me.BLOCO.Controls.Add(Me.DEF_BLOCODataGridView)
        Me.BLOCO.Location = New System.Drawing.Point(4, 22)
        Me.BLOCO.Name = "BLOCO"
        Me.BLOCO.Size = New System.Drawing.Size(1338, 657)
        Me.BLOCO.TabIndex = 3
        Me.BLOCO.Text = "Bloco"
        Me.BLOCO.UseVisualStyleBackColor = True
        '
        'DEF_BLOCODataGridView
        '
        Me.DEF_BLOCODataGridView.AllowUserToAddRows = False
        Me.DEF_BLOCODataGridView.AutoGenerateColumns = False
        Me.DEF_BLOCODataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DEF_BLOCODataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn231, Me.DataGridViewTextBoxColumn232, Me.DataGridViewTextBoxColumn233, Me.DataGridViewTextBoxColumn643, Me.DataGridViewTextBoxColumn644})
        Me.DEF_BLOCODataGridView.DataSource = Me.DEF_BLOCOBindingSource
        Me.DEF_BLOCODataGridView.Location = New System.Drawing.Point(3, 3)
        Me.DEF_BLOCODataGridView.Name = "DEF_BLOCODataGridView"
        Me.DEF_BLOCODataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.DEF_BLOCODataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn231
        '
        Me.DataGridViewTextBoxColumn231.DataPropertyName = "BLOCO"
        Me.DataGridViewTextBoxColumn231.HeaderText = "BLOCO"
        Me.DataGridViewTextBoxColumn231.Name = "DataGridViewTextBoxColumn231"
        '
        'DataGridViewTextBoxColumn232
        '
        Me.DataGridViewTextBoxColumn232.DataPropertyName = "ROTULO"
        Me.DataGridViewTextBoxColumn232.HeaderText = "ROTULO"
        Me.DataGridViewTextBoxColumn232.Name = "DataGridViewTextBoxColumn232"
        '
        'DataGridViewTextBoxColumn233
        '
        Me.DataGridViewTextBoxColumn233.DataPropertyName = "QNTD_EST"
        Me.DataGridViewTextBoxColumn233.HeaderText = "QNTD_EST"
        Me.DataGridViewTextBoxColumn233.Name = "DataGridViewTextBoxColumn233"
        '
        'DataGridViewTextBoxColumn643
        '
        Me.DataGridViewTextBoxColumn643.DataPropertyName = "LxHxC"
        Me.DataGridViewTextBoxColumn643.HeaderText = "LxHxC"
        Me.DataGridViewTextBoxColumn643.Name = "DataGridViewTextBoxColumn643"
        '
        'DataGridViewTextBoxColumn644
        '
        Me.DataGridViewTextBoxColumn644.DataPropertyName = "E"
        Me.DataGridViewTextBoxColumn644.HeaderText = "E"
        Me.DataGridViewTextBoxColumn644.Name = "DataGridViewTextBoxColumn644"
        '
        'Cap_Carga
        '
        Me.Cap_Carga.Controls.Add(Me.TabControl4)
        Me.Cap_Carga.Location = New System.Drawing.Point(4, 22)
        Me.Cap_Carga.Name = "Cap_Carga"
        Me.Cap_Carga.Padding = New System.Windows.Forms.Padding(3)
        Me.Cap_Carga.Size = New System.Drawing.Size(1338, 657)
        Me.Cap_Carga.TabIndex = 1
        Me.Cap_Carga.Text = "Capacidade de Carga"
        Me.Cap_Carga.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.COMP)
        Me.TabControl4.Controls.Add(Me.TRAC)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1332, 651)
        Me.TabControl4.TabIndex = 0
        '
        'COMP
        '
        Me.COMP.Controls.Add(Me.TabControl6)
        Me.COMP.Location = New System.Drawing.Point(4, 22)
        Me.COMP.Name = "COMP"
        Me.COMP.Padding = New System.Windows.Forms.Padding(3)
        Me.COMP.Size = New System.Drawing.Size(1324, 625)
        Me.COMP.TabIndex = 0
        Me.COMP.Text = "Compressão"
        Me.COMP.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage8)
        Me.TabControl6.Controls.Add(Me.TabPage9)
        Me.TabControl6.Controls.Add(Me.TabPage10)
        Me.TabControl6.Controls.Add(Me.TabPage11)
        Me.TabControl6.Controls.Add(Me.TabPage12)
        Me.TabControl6.Controls.Add(Me.TabPage13)
        Me.TabControl6.Controls.Add(Me.TabPage14)
        Me.TabControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl6.Location = New System.Drawing.Point(3, 3)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(1318, 619)
        Me.TabControl6.TabIndex = 4
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.COMP_BROCADataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Estaca Broca"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'COMP_BROCADataGridView
        '
        Me.COMP_BROCADataGridView.AllowUserToAddRows = False
        Me.COMP_BROCADataGridView.AutoGenerateColumns = False
        Me.COMP_BROCADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COMP_BROCADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn256, Me.DataGridViewTextBoxColumn257, Me.DataGridViewTextBoxColumn258, Me.DataGridViewTextBoxColumn259, Me.DataGridViewTextBoxColumn260, Me.DataGridViewTextBoxColumn261, Me.DataGridViewTextBoxColumn262, Me.DataGridViewTextBoxColumn263, Me.DataGridViewTextBoxColumn264, Me.DataGridViewTextBoxColumn271, Me.DataGridViewTextBoxColumn272, Me.DataGridViewTextBoxColumn279, Me.DataGridViewTextBoxColumn280, Me.DataGridViewTextBoxColumn287, Me.DataGridViewTextBoxColumn288, Me.DataGridViewTextBoxColumn295, Me.DataGridViewTextBoxColumn296, Me.DataGridViewTextBoxColumn303, Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn311, Me.DataGridViewTextBoxColumn312, Me.DataGridViewTextBoxColumn319})
        Me.COMP_BROCADataGridView.DataSource = Me.COMP_BROCABindingSource
        Me.COMP_BROCADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.COMP_BROCADataGridView.Name = "COMP_BROCADataGridView"
        Me.COMP_BROCADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.COMP_BROCADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn256
        '
        Me.DataGridViewTextBoxColumn256.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn256.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn256.Name = "DataGridViewTextBoxColumn256"
        '
        'DataGridViewTextBoxColumn257
        '
        Me.DataGridViewTextBoxColumn257.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn257.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257"
        '
        'DataGridViewTextBoxColumn258
        '
        Me.DataGridViewTextBoxColumn258.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn258.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258"
        '
        'DataGridViewTextBoxColumn259
        '
        Me.DataGridViewTextBoxColumn259.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn259.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259"
        '
        'DataGridViewTextBoxColumn260
        '
        Me.DataGridViewTextBoxColumn260.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn260.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260"
        '
        'DataGridViewTextBoxColumn261
        '
        Me.DataGridViewTextBoxColumn261.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn261.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261"
        '
        'DataGridViewTextBoxColumn262
        '
        Me.DataGridViewTextBoxColumn262.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn262.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262"
        '
        'DataGridViewTextBoxColumn263
        '
        Me.DataGridViewTextBoxColumn263.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn263.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263"
        '
        'DataGridViewTextBoxColumn264
        '
        Me.DataGridViewTextBoxColumn264.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn264.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264"
        '
        'DataGridViewTextBoxColumn271
        '
        Me.DataGridViewTextBoxColumn271.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn271.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271"
        '
        'DataGridViewTextBoxColumn272
        '
        Me.DataGridViewTextBoxColumn272.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn272.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272"
        '
        'DataGridViewTextBoxColumn279
        '
        Me.DataGridViewTextBoxColumn279.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn279.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279"
        '
        'DataGridViewTextBoxColumn280
        '
        Me.DataGridViewTextBoxColumn280.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn280.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280"
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn287.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287"
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn288.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288"
        '
        'DataGridViewTextBoxColumn295
        '
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn295.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        '
        'DataGridViewTextBoxColumn296
        '
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn296.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        '
        'DataGridViewTextBoxColumn303
        '
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn303.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn304.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        '
        'DataGridViewTextBoxColumn311
        '
        Me.DataGridViewTextBoxColumn311.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn311.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn311.Name = "DataGridViewTextBoxColumn311"
        '
        'DataGridViewTextBoxColumn312
        '
        Me.DataGridViewTextBoxColumn312.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn312.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn312.Name = "DataGridViewTextBoxColumn312"
        '
        'DataGridViewTextBoxColumn319
        '
        Me.DataGridViewTextBoxColumn319.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn319.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn319.Name = "DataGridViewTextBoxColumn319"
        '
        'COMP_BROCABindingSource
        '
        Me.COMP_BROCABindingSource.DataMember = "COMP_BROCA"
        Me.COMP_BROCABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.COMP_HELICEDataGridView)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Estaca Hélice Contínua"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'COMP_HELICEDataGridView
        '
        Me.COMP_HELICEDataGridView.AllowUserToAddRows = False
        Me.COMP_HELICEDataGridView.AutoGenerateColumns = False
        Me.COMP_HELICEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COMP_HELICEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn320, Me.DataGridViewTextBoxColumn321, Me.DataGridViewTextBoxColumn322, Me.DataGridViewTextBoxColumn323, Me.DataGridViewTextBoxColumn324, Me.DataGridViewTextBoxColumn325, Me.DataGridViewTextBoxColumn326, Me.DataGridViewTextBoxColumn327, Me.DataGridViewTextBoxColumn328, Me.DataGridViewTextBoxColumn329, Me.DataGridViewTextBoxColumn330, Me.DataGridViewTextBoxColumn331, Me.DataGridViewTextBoxColumn332, Me.DataGridViewTextBoxColumn333, Me.DataGridViewTextBoxColumn334, Me.DataGridViewTextBoxColumn335, Me.DataGridViewTextBoxColumn336, Me.DataGridViewTextBoxColumn343, Me.DataGridViewTextBoxColumn344, Me.DataGridViewTextBoxColumn345, Me.DataGridViewTextBoxColumn346, Me.DataGridViewTextBoxColumn347})
        Me.COMP_HELICEDataGridView.DataSource = Me.COMP_HELICEBindingSource
        Me.COMP_HELICEDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.COMP_HELICEDataGridView.Name = "COMP_HELICEDataGridView"
        Me.COMP_HELICEDataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.COMP_HELICEDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn320
        '
        Me.DataGridViewTextBoxColumn320.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn320.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn320.Name = "DataGridViewTextBoxColumn320"
        '
        'DataGridViewTextBoxColumn321
        '
        Me.DataGridViewTextBoxColumn321.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn321.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn321.Name = "DataGridViewTextBoxColumn321"
        '
        'DataGridViewTextBoxColumn322
        '
        Me.DataGridViewTextBoxColumn322.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn322.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn322.Name = "DataGridViewTextBoxColumn322"
        '
        'DataGridViewTextBoxColumn323
        '
        Me.DataGridViewTextBoxColumn323.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn323.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn323.Name = "DataGridViewTextBoxColumn323"
        '
        'DataGridViewTextBoxColumn324
        '
        Me.DataGridViewTextBoxColumn324.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn324.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn324.Name = "DataGridViewTextBoxColumn324"
        '
        'DataGridViewTextBoxColumn325
        '
        Me.DataGridViewTextBoxColumn325.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn325.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn325.Name = "DataGridViewTextBoxColumn325"
        '
        'DataGridViewTextBoxColumn326
        '
        Me.DataGridViewTextBoxColumn326.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn326.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn326.Name = "DataGridViewTextBoxColumn326"
        '
        'DataGridViewTextBoxColumn327
        '
        Me.DataGridViewTextBoxColumn327.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn327.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn327.Name = "DataGridViewTextBoxColumn327"
        '
        'DataGridViewTextBoxColumn328
        '
        Me.DataGridViewTextBoxColumn328.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn328.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn328.Name = "DataGridViewTextBoxColumn328"
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn329.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        '
        'DataGridViewTextBoxColumn330
        '
        Me.DataGridViewTextBoxColumn330.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn330.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn330.Name = "DataGridViewTextBoxColumn330"
        '
        'DataGridViewTextBoxColumn331
        '
        Me.DataGridViewTextBoxColumn331.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn331.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn331.Name = "DataGridViewTextBoxColumn331"
        '
        'DataGridViewTextBoxColumn332
        '
        Me.DataGridViewTextBoxColumn332.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn332.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn332.Name = "DataGridViewTextBoxColumn332"
        '
        'DataGridViewTextBoxColumn333
        '
        Me.DataGridViewTextBoxColumn333.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn333.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn333.Name = "DataGridViewTextBoxColumn333"
        '
        'DataGridViewTextBoxColumn334
        '
        Me.DataGridViewTextBoxColumn334.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn334.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn334.Name = "DataGridViewTextBoxColumn334"
        '
        'DataGridViewTextBoxColumn335
        '
        Me.DataGridViewTextBoxColumn335.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn335.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn335.Name = "DataGridViewTextBoxColumn335"
        '
        'DataGridViewTextBoxColumn336
        '
        Me.DataGridViewTextBoxColumn336.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn336.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn336.Name = "DataGridViewTextBoxColumn336"
        '
        'DataGridViewTextBoxColumn343
        '
        Me.DataGridViewTextBoxColumn343.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn343.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn343.Name = "DataGridViewTextBoxColumn343"
        '
        'DataGridViewTextBoxColumn344
        '
        Me.DataGridViewTextBoxColumn344.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn344.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn344.Name = "DataGridViewTextBoxColumn344"
        '
        'DataGridViewTextBoxColumn345
        '
        Me.DataGridViewTextBoxColumn345.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn345.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn345.Name = "DataGridViewTextBoxColumn345"
        '
        'DataGridViewTextBoxColumn346
        '
        Me.DataGridViewTextBoxColumn346.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn346.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn346.Name = "DataGridViewTextBoxColumn346"
        '
        'DataGridViewTextBoxColumn347
        '
        Me.DataGridViewTextBoxColumn347.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn347.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn347.Name = "DataGridViewTextBoxColumn347"
        '
        'COMP_HELICEBindingSource
        '
        Me.COMP_HELICEBindingSource.DataMember = "COMP_HELICE"
        Me.COMP_HELICEBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.COMP_QUADRADADataGridView)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Estaca Pré Moldada Quadrada"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'COMP_QUADRADADataGridView
        '
        Me.COMP_QUADRADADataGridView.AllowUserToAddRows = False
        Me.COMP_QUADRADADataGridView.AutoGenerateColumns = False
        Me.COMP_QUADRADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COMP_QUADRADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn348, Me.DataGridViewTextBoxColumn349, Me.DataGridViewTextBoxColumn350, Me.DataGridViewTextBoxColumn351, Me.DataGridViewTextBoxColumn352, Me.DataGridViewTextBoxColumn353, Me.DataGridViewTextBoxColumn354, Me.DataGridViewTextBoxColumn355, Me.DataGridViewTextBoxColumn356, Me.DataGridViewTextBoxColumn357, Me.DataGridViewTextBoxColumn358, Me.DataGridViewTextBoxColumn359, Me.DataGridViewTextBoxColumn360, Me.DataGridViewTextBoxColumn361, Me.DataGridViewTextBoxColumn362, Me.DataGridViewTextBoxColumn363, Me.DataGridViewTextBoxColumn364, Me.DataGridViewTextBoxColumn365, Me.DataGridViewTextBoxColumn366, Me.DataGridViewTextBoxColumn367, Me.DataGridViewTextBoxColumn389, Me.DataGridViewTextBoxColumn390})
        Me.COMP_QUADRADADataGridView.DataSource = Me.COMP_QUADRADABindingSource
        Me.COMP_QUADRADADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.COMP_QUADRADADataGridView.Name = "COMP_QUADRADADataGridView"
        Me.COMP_QUADRADADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.COMP_QUADRADADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn348
        '
        Me.DataGridViewTextBoxColumn348.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn348.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn348.Name = "DataGridViewTextBoxColumn348"
        '
        'DataGridViewTextBoxColumn349
        '
        Me.DataGridViewTextBoxColumn349.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn349.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn349.Name = "DataGridViewTextBoxColumn349"
        '
        'DataGridViewTextBoxColumn350
        '
        Me.DataGridViewTextBoxColumn350.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn350.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn350.Name = "DataGridViewTextBoxColumn350"
        '
        'DataGridViewTextBoxColumn351
        '
        Me.DataGridViewTextBoxColumn351.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn351.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn351.Name = "DataGridViewTextBoxColumn351"
        '
        'DataGridViewTextBoxColumn352
        '
        Me.DataGridViewTextBoxColumn352.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn352.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn352.Name = "DataGridViewTextBoxColumn352"
        '
        'DataGridViewTextBoxColumn353
        '
        Me.DataGridViewTextBoxColumn353.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn353.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn353.Name = "DataGridViewTextBoxColumn353"
        '
        'DataGridViewTextBoxColumn354
        '
        Me.DataGridViewTextBoxColumn354.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn354.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn354.Name = "DataGridViewTextBoxColumn354"
        '
        'DataGridViewTextBoxColumn355
        '
        Me.DataGridViewTextBoxColumn355.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn355.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn355.Name = "DataGridViewTextBoxColumn355"
        '
        'DataGridViewTextBoxColumn356
        '
        Me.DataGridViewTextBoxColumn356.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn356.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn356.Name = "DataGridViewTextBoxColumn356"
        '
        'DataGridViewTextBoxColumn357
        '
        Me.DataGridViewTextBoxColumn357.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn357.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn357.Name = "DataGridViewTextBoxColumn357"
        '
        'DataGridViewTextBoxColumn358
        '
        Me.DataGridViewTextBoxColumn358.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn358.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn358.Name = "DataGridViewTextBoxColumn358"
        '
        'DataGridViewTextBoxColumn359
        '
        Me.DataGridViewTextBoxColumn359.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn359.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn359.Name = "DataGridViewTextBoxColumn359"
        '
        'DataGridViewTextBoxColumn360
        '
        Me.DataGridViewTextBoxColumn360.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn360.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn360.Name = "DataGridViewTextBoxColumn360"
        '
        'DataGridViewTextBoxColumn361
        '
        Me.DataGridViewTextBoxColumn361.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn361.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn361.Name = "DataGridViewTextBoxColumn361"
        '
        'DataGridViewTextBoxColumn362
        '
        Me.DataGridViewTextBoxColumn362.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn362.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn362.Name = "DataGridViewTextBoxColumn362"
        '
        'DataGridViewTextBoxColumn363
        '
        Me.DataGridViewTextBoxColumn363.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn363.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn363.Name = "DataGridViewTextBoxColumn363"
        '
        'DataGridViewTextBoxColumn364
        '
        Me.DataGridViewTextBoxColumn364.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn364.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn364.Name = "DataGridViewTextBoxColumn364"
        '
        'DataGridViewTextBoxColumn365
        '
        Me.DataGridViewTextBoxColumn365.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn365.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn365.Name = "DataGridViewTextBoxColumn365"
        '
        'DataGridViewTextBoxColumn366
        '
        Me.DataGridViewTextBoxColumn366.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn366.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn366.Name = "DataGridViewTextBoxColumn366"
        '
        'DataGridViewTextBoxColumn367
        '
        Me.DataGridViewTextBoxColumn367.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn367.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn367.Name = "DataGridViewTextBoxColumn367"
        '
        'DataGridViewTextBoxColumn389
        '
        Me.DataGridViewTextBoxColumn389.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn389.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn389.Name = "DataGridViewTextBoxColumn389"
        '
        'DataGridViewTextBoxColumn390
        '
        Me.DataGridViewTextBoxColumn390.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn390.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn390.Name = "DataGridViewTextBoxColumn390"
        '
        'COMP_QUADRADABindingSource
        '
        Me.COMP_QUADRADABindingSource.DataMember = "COMP_QUADRADA"
        Me.COMP_QUADRADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.COMP_VAZADADataGridView)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage11.TabIndex = 3
        Me.TabPage11.Text = "Estaca Pré Moldada Vazada"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'COMP_VAZADADataGridView
        '
        Me.COMP_VAZADADataGridView.AllowUserToAddRows = False
        Me.COMP_VAZADADataGridView.AutoGenerateColumns = False
        Me.COMP_VAZADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COMP_VAZADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn391, Me.DataGridViewTextBoxColumn392, Me.DataGridViewTextBoxColumn393, Me.DataGridViewTextBoxColumn394, Me.DataGridViewTextBoxColumn395, Me.DataGridViewTextBoxColumn396, Me.DataGridViewTextBoxColumn397, Me.DataGridViewTextBoxColumn398, Me.DataGridViewTextBoxColumn399, Me.DataGridViewTextBoxColumn400, Me.DataGridViewTextBoxColumn401, Me.DataGridViewTextBoxColumn402, Me.DataGridViewTextBoxColumn403, Me.DataGridViewTextBoxColumn404, Me.DataGridViewTextBoxColumn405, Me.DataGridViewTextBoxColumn406, Me.DataGridViewTextBoxColumn407, Me.DataGridViewTextBoxColumn408, Me.DataGridViewTextBoxColumn409, Me.DataGridViewTextBoxColumn410, Me.DataGridViewTextBoxColumn411, Me.DataGridViewTextBoxColumn412})
        Me.COMP_VAZADADataGridView.DataSource = Me.COMP_VAZADABindingSource
        Me.COMP_VAZADADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.COMP_VAZADADataGridView.Name = "COMP_VAZADADataGridView"
        Me.COMP_VAZADADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.COMP_VAZADADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn391
        '
        Me.DataGridViewTextBoxColumn391.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn391.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn391.Name = "DataGridViewTextBoxColumn391"
        '
        'DataGridViewTextBoxColumn392
        '
        Me.DataGridViewTextBoxColumn392.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn392.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn392.Name = "DataGridViewTextBoxColumn392"
        '
        'DataGridViewTextBoxColumn393
        '
        Me.DataGridViewTextBoxColumn393.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn393.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn393.Name = "DataGridViewTextBoxColumn393"
        '
        'DataGridViewTextBoxColumn394
        '
        Me.DataGridViewTextBoxColumn394.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn394.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn394.Name = "DataGridViewTextBoxColumn394"
        '
        'DataGridViewTextBoxColumn395
        '
        Me.DataGridViewTextBoxColumn395.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn395.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn395.Name = "DataGridViewTextBoxColumn395"
        '
        'DataGridViewTextBoxColumn396
        '
        Me.DataGridViewTextBoxColumn396.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn396.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn396.Name = "DataGridViewTextBoxColumn396"
        '
        'DataGridViewTextBoxColumn397
        '
        Me.DataGridViewTextBoxColumn397.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn397.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn397.Name = "DataGridViewTextBoxColumn397"
        '
        'DataGridViewTextBoxColumn398
        '
        Me.DataGridViewTextBoxColumn398.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn398.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn398.Name = "DataGridViewTextBoxColumn398"
        '
        'DataGridViewTextBoxColumn399
        '
        Me.DataGridViewTextBoxColumn399.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn399.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn399.Name = "DataGridViewTextBoxColumn399"
        '
        'DataGridViewTextBoxColumn400
        '
        Me.DataGridViewTextBoxColumn400.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn400.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn400.Name = "DataGridViewTextBoxColumn400"
        '
        'DataGridViewTextBoxColumn401
        '
        Me.DataGridViewTextBoxColumn401.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn401.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn401.Name = "DataGridViewTextBoxColumn401"
        '
        'DataGridViewTextBoxColumn402
        '
        Me.DataGridViewTextBoxColumn402.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn402.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn402.Name = "DataGridViewTextBoxColumn402"
        '
        'DataGridViewTextBoxColumn403
        '
        Me.DataGridViewTextBoxColumn403.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn403.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn403.Name = "DataGridViewTextBoxColumn403"
        '
        'DataGridViewTextBoxColumn404
        '
        Me.DataGridViewTextBoxColumn404.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn404.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn404.Name = "DataGridViewTextBoxColumn404"
        '
        'DataGridViewTextBoxColumn405
        '
        Me.DataGridViewTextBoxColumn405.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn405.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn405.Name = "DataGridViewTextBoxColumn405"
        '
        'DataGridViewTextBoxColumn406
        '
        Me.DataGridViewTextBoxColumn406.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn406.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn406.Name = "DataGridViewTextBoxColumn406"
        '
        'DataGridViewTextBoxColumn407
        '
        Me.DataGridViewTextBoxColumn407.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn407.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn407.Name = "DataGridViewTextBoxColumn407"
        '
        'DataGridViewTextBoxColumn408
        '
        Me.DataGridViewTextBoxColumn408.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn408.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn408.Name = "DataGridViewTextBoxColumn408"
        '
        'DataGridViewTextBoxColumn409
        '
        Me.DataGridViewTextBoxColumn409.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn409.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn409.Name = "DataGridViewTextBoxColumn409"
        '
        'DataGridViewTextBoxColumn410
        '
        Me.DataGridViewTextBoxColumn410.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn410.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn410.Name = "DataGridViewTextBoxColumn410"
        '
        'DataGridViewTextBoxColumn411
        '
        Me.DataGridViewTextBoxColumn411.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn411.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn411.Name = "DataGridViewTextBoxColumn411"
        '
        'DataGridViewTextBoxColumn412
        '
        Me.DataGridViewTextBoxColumn412.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn412.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn412.Name = "DataGridViewTextBoxColumn412"
        '
        'COMP_VAZADABindingSource
        '
        Me.COMP_VAZADABindingSource.DataMember = "COMP_VAZADA"
        Me.COMP_VAZADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Controls.Add(Me.COMP_RAIZDataGridView)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = "Estaca Raiz"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'COMP_RAIZDataGridView
        '
        Me.COMP_RAIZDataGridView.AllowUserToAddRows = False
        Me.COMP_RAIZDataGridView.AutoGenerateColumns = False
        Me.COMP_RAIZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COMP_RAIZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn413, Me.DataGridViewTextBoxColumn414, Me.DataGridViewTextBoxColumn415, Me.DataGridViewTextBoxColumn416, Me.DataGridViewTextBoxColumn417, Me.DataGridViewTextBoxColumn418, Me.DataGridViewTextBoxColumn419, Me.DataGridViewTextBoxColumn420, Me.DataGridViewTextBoxColumn421, Me.DataGridViewTextBoxColumn422, Me.DataGridViewTextBoxColumn423, Me.DataGridViewTextBoxColumn424, Me.DataGridViewTextBoxColumn425, Me.DataGridViewTextBoxColumn426, Me.DataGridViewTextBoxColumn427, Me.DataGridViewTextBoxColumn428, Me.DataGridViewTextBoxColumn429, Me.DataGridViewTextBoxColumn430, Me.DataGridViewTextBoxColumn431, Me.DataGridViewTextBoxColumn432, Me.DataGridViewTextBoxColumn433, Me.DataGridViewTextBoxColumn434})
        Me.COMP_RAIZDataGridView.DataSource = Me.COMP_RAIZBindingSource
        Me.COMP_RAIZDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.COMP_RAIZDataGridView.Name = "COMP_RAIZDataGridView"
        Me.COMP_RAIZDataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.COMP_RAIZDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn413
        '
        Me.DataGridViewTextBoxColumn413.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn413.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn413.Name = "DataGridViewTextBoxColumn413"
        '
        'DataGridViewTextBoxColumn414
        '
        Me.DataGridViewTextBoxColumn414.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn414.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn414.Name = "DataGridViewTextBoxColumn414"
        '
        'DataGridViewTextBoxColumn415
        '
        Me.DataGridViewTextBoxColumn415.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn415.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn415.Name = "DataGridViewTextBoxColumn415"
        '
        'DataGridViewTextBoxColumn416
        '
        Me.DataGridViewTextBoxColumn416.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn416.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn416.Name = "DataGridViewTextBoxColumn416"
        '
        'DataGridViewTextBoxColumn417
        '
        Me.DataGridViewTextBoxColumn417.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn417.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn417.Name = "DataGridViewTextBoxColumn417"
        '
        'DataGridViewTextBoxColumn418
        '
        Me.DataGridViewTextBoxColumn418.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn418.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn418.Name = "DataGridViewTextBoxColumn418"
        '
        'DataGridViewTextBoxColumn419
        '
        Me.DataGridViewTextBoxColumn419.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn419.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn419.Name = "DataGridViewTextBoxColumn419"
        '
        'DataGridViewTextBoxColumn420
        '
        Me.DataGridViewTextBoxColumn420.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn420.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn420.Name = "DataGridViewTextBoxColumn420"
        '
        'DataGridViewTextBoxColumn421
        '
        Me.DataGridViewTextBoxColumn421.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn421.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn421.Name = "DataGridViewTextBoxColumn421"
        '
        'DataGridViewTextBoxColumn422
        '
        Me.DataGridViewTextBoxColumn422.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn422.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn422.Name = "DataGridViewTextBoxColumn422"
        '
        'DataGridViewTextBoxColumn423
        '
        Me.DataGridViewTextBoxColumn423.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn423.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn423.Name = "DataGridViewTextBoxColumn423"
        '
        'DataGridViewTextBoxColumn424
        '
        Me.DataGridViewTextBoxColumn424.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn424.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn424.Name = "DataGridViewTextBoxColumn424"
        '
        'DataGridViewTextBoxColumn425
        '
        Me.DataGridViewTextBoxColumn425.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn425.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn425.Name = "DataGridViewTextBoxColumn425"
        '
        'DataGridViewTextBoxColumn426
        '
        Me.DataGridViewTextBoxColumn426.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn426.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn426.Name = "DataGridViewTextBoxColumn426"
        '
        'DataGridViewTextBoxColumn427
        '
        Me.DataGridViewTextBoxColumn427.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn427.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn427.Name = "DataGridViewTextBoxColumn427"
        '
        'DataGridViewTextBoxColumn428
        '
        Me.DataGridViewTextBoxColumn428.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn428.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn428.Name = "DataGridViewTextBoxColumn428"
        '
        'DataGridViewTextBoxColumn429
        '
        Me.DataGridViewTextBoxColumn429.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn429.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn429.Name = "DataGridViewTextBoxColumn429"
        '
        'DataGridViewTextBoxColumn430
        '
        Me.DataGridViewTextBoxColumn430.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn430.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn430.Name = "DataGridViewTextBoxColumn430"
        '
        'DataGridViewTextBoxColumn431
        '
        Me.DataGridViewTextBoxColumn431.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn431.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn431.Name = "DataGridViewTextBoxColumn431"
        '
        'DataGridViewTextBoxColumn432
        '
        Me.DataGridViewTextBoxColumn432.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn432.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn432.Name = "DataGridViewTextBoxColumn432"
        '
        'DataGridViewTextBoxColumn433
        '
        Me.DataGridViewTextBoxColumn433.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn433.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn433.Name = "DataGridViewTextBoxColumn433"
        '
        'DataGridViewTextBoxColumn434
        '
        Me.DataGridViewTextBoxColumn434.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn434.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn434.Name = "DataGridViewTextBoxColumn434"
        '
        'COMP_RAIZBindingSource
        '
        Me.COMP_RAIZBindingSource.DataMember = "COMP_RAIZ"
        Me.COMP_RAIZBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.Controls.Add(Me.COMP_LAMADataGridView)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage13.TabIndex = 5
        Me.TabPage13.Text = "Estaca Escavada com Lama"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'COMP_LAMADataGridView
        '
        Me.COMP_LAMADataGridView.AllowUserToAddRows = False
        Me.COMP_LAMADataGridView.AutoGenerateColumns = False
        Me.COMP_LAMADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COMP_LAMADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn435, Me.DataGridViewTextBoxColumn436, Me.DataGridViewTextBoxColumn437, Me.DataGridViewTextBoxColumn438, Me.DataGridViewTextBoxColumn439, Me.DataGridViewTextBoxColumn440, Me.DataGridViewTextBoxColumn441, Me.DataGridViewTextBoxColumn442, Me.DataGridViewTextBoxColumn443, Me.DataGridViewTextBoxColumn444, Me.DataGridViewTextBoxColumn445, Me.DataGridViewTextBoxColumn446, Me.DataGridViewTextBoxColumn447, Me.DataGridViewTextBoxColumn448, Me.DataGridViewTextBoxColumn449, Me.DataGridViewTextBoxColumn450, Me.DataGridViewTextBoxColumn451, Me.DataGridViewTextBoxColumn452, Me.DataGridViewTextBoxColumn453, Me.DataGridViewTextBoxColumn454, Me.DataGridViewTextBoxColumn455, Me.DataGridViewTextBoxColumn456})
        Me.COMP_LAMADataGridView.DataSource = Me.COMP_LAMABindingSource
        Me.COMP_LAMADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.COMP_LAMADataGridView.Name = "COMP_LAMADataGridView"
        Me.COMP_LAMADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.COMP_LAMADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn435
        '
        Me.DataGridViewTextBoxColumn435.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn435.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn435.Name = "DataGridViewTextBoxColumn435"
        '
        'DataGridViewTextBoxColumn436
        '
        Me.DataGridViewTextBoxColumn436.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn436.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn436.Name = "DataGridViewTextBoxColumn436"
        '
        'DataGridViewTextBoxColumn437
        '
        Me.DataGridViewTextBoxColumn437.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn437.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn437.Name = "DataGridViewTextBoxColumn437"
        '
        'DataGridViewTextBoxColumn438
        '
        Me.DataGridViewTextBoxColumn438.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn438.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn438.Name = "DataGridViewTextBoxColumn438"
        '
        'DataGridViewTextBoxColumn439
        '
        Me.DataGridViewTextBoxColumn439.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn439.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn439.Name = "DataGridViewTextBoxColumn439"
        '
        'DataGridViewTextBoxColumn440
        '
        Me.DataGridViewTextBoxColumn440.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn440.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn440.Name = "DataGridViewTextBoxColumn440"
        '
        'DataGridViewTextBoxColumn441
        '
        Me.DataGridViewTextBoxColumn441.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn441.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn441.Name = "DataGridViewTextBoxColumn441"
        '
        'DataGridViewTextBoxColumn442
        '
        Me.DataGridViewTextBoxColumn442.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn442.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn442.Name = "DataGridViewTextBoxColumn442"
        '
        'DataGridViewTextBoxColumn443
        '
        Me.DataGridViewTextBoxColumn443.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn443.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn443.Name = "DataGridViewTextBoxColumn443"
        '
        'DataGridViewTextBoxColumn444
        '
        Me.DataGridViewTextBoxColumn444.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn444.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn444.Name = "DataGridViewTextBoxColumn444"
        '
        'DataGridViewTextBoxColumn445
        '
        Me.DataGridViewTextBoxColumn445.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn445.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn445.Name = "DataGridViewTextBoxColumn445"
        '
        'DataGridViewTextBoxColumn446
        '
        Me.DataGridViewTextBoxColumn446.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn446.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn446.Name = "DataGridViewTextBoxColumn446"
        '
        'DataGridViewTextBoxColumn447
        '
        Me.DataGridViewTextBoxColumn447.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn447.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn447.Name = "DataGridViewTextBoxColumn447"
        '
        'DataGridViewTextBoxColumn448
        '
        Me.DataGridViewTextBoxColumn448.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn448.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn448.Name = "DataGridViewTextBoxColumn448"
        '
        'DataGridViewTextBoxColumn449
        '
        Me.DataGridViewTextBoxColumn449.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn449.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn449.Name = "DataGridViewTextBoxColumn449"
        '
        'DataGridViewTextBoxColumn450
        '
        Me.DataGridViewTextBoxColumn450.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn450.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn450.Name = "DataGridViewTextBoxColumn450"
        '
        'DataGridViewTextBoxColumn451
        '
        Me.DataGridViewTextBoxColumn451.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn451.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn451.Name = "DataGridViewTextBoxColumn451"
        '
        'DataGridViewTextBoxColumn452
        '
        Me.DataGridViewTextBoxColumn452.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn452.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn452.Name = "DataGridViewTextBoxColumn452"
        '
        'DataGridViewTextBoxColumn453
        '
        Me.DataGridViewTextBoxColumn453.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn453.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn453.Name = "DataGridViewTextBoxColumn453"
        '
        'DataGridViewTextBoxColumn454
        '
        Me.DataGridViewTextBoxColumn454.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn454.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn454.Name = "DataGridViewTextBoxColumn454"
        '
        'DataGridViewTextBoxColumn455
        '
        Me.DataGridViewTextBoxColumn455.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn455.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn455.Name = "DataGridViewTextBoxColumn455"
        '
        'DataGridViewTextBoxColumn456
        '
        Me.DataGridViewTextBoxColumn456.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn456.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn456.Name = "DataGridViewTextBoxColumn456"
        '
        'COMP_LAMABindingSource
        '
        Me.COMP_LAMABindingSource.DataMember = "COMP_LAMA"
        Me.COMP_LAMABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.COMP_MICRODataGridView)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage14.TabIndex = 6
        Me.TabPage14.Text = "Microestaca"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'COMP_MICRODataGridView
        '
        Me.COMP_MICRODataGridView.AllowUserToAddRows = False
        Me.COMP_MICRODataGridView.AutoGenerateColumns = False
        Me.COMP_MICRODataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COMP_MICRODataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn457, Me.DataGridViewTextBoxColumn458, Me.DataGridViewTextBoxColumn459, Me.DataGridViewTextBoxColumn460, Me.DataGridViewTextBoxColumn461, Me.DataGridViewTextBoxColumn462, Me.DataGridViewTextBoxColumn463, Me.DataGridViewTextBoxColumn464, Me.DataGridViewTextBoxColumn465, Me.DataGridViewTextBoxColumn466, Me.DataGridViewTextBoxColumn467, Me.DataGridViewTextBoxColumn468, Me.DataGridViewTextBoxColumn469, Me.DataGridViewTextBoxColumn470, Me.DataGridViewTextBoxColumn471, Me.DataGridViewTextBoxColumn472, Me.DataGridViewTextBoxColumn473, Me.DataGridViewTextBoxColumn474, Me.DataGridViewTextBoxColumn475, Me.DataGridViewTextBoxColumn476, Me.DataGridViewTextBoxColumn477, Me.DataGridViewTextBoxColumn478})
        Me.COMP_MICRODataGridView.DataSource = Me.COMP_MICROBindingSource
        Me.COMP_MICRODataGridView.Location = New System.Drawing.Point(3, 3)
        Me.COMP_MICRODataGridView.Name = "COMP_MICRODataGridView"
        Me.COMP_MICRODataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.COMP_MICRODataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn457
        '
        Me.DataGridViewTextBoxColumn457.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn457.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn457.Name = "DataGridViewTextBoxColumn457"
        '
        'DataGridViewTextBoxColumn458
        '
        Me.DataGridViewTextBoxColumn458.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn458.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn458.Name = "DataGridViewTextBoxColumn458"
        '
        'DataGridViewTextBoxColumn459
        '
        Me.DataGridViewTextBoxColumn459.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn459.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn459.Name = "DataGridViewTextBoxColumn459"
        '
        'DataGridViewTextBoxColumn460
        '
        Me.DataGridViewTextBoxColumn460.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn460.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn460.Name = "DataGridViewTextBoxColumn460"
        '
        'DataGridViewTextBoxColumn461
        '
        Me.DataGridViewTextBoxColumn461.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn461.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn461.Name = "DataGridViewTextBoxColumn461"
        '
        'DataGridViewTextBoxColumn462
        '
        Me.DataGridViewTextBoxColumn462.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn462.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn462.Name = "DataGridViewTextBoxColumn462"
        '
        'DataGridViewTextBoxColumn463
        '
        Me.DataGridViewTextBoxColumn463.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn463.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn463.Name = "DataGridViewTextBoxColumn463"
        '
        'DataGridViewTextBoxColumn464
        '
        Me.DataGridViewTextBoxColumn464.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn464.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn464.Name = "DataGridViewTextBoxColumn464"
        '
        'DataGridViewTextBoxColumn465
        '
        Me.DataGridViewTextBoxColumn465.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn465.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn465.Name = "DataGridViewTextBoxColumn465"
        '
        'DataGridViewTextBoxColumn466
        '
        Me.DataGridViewTextBoxColumn466.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn466.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn466.Name = "DataGridViewTextBoxColumn466"
        '
        'DataGridViewTextBoxColumn467
        '
        Me.DataGridViewTextBoxColumn467.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn467.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn467.Name = "DataGridViewTextBoxColumn467"
        '
        'DataGridViewTextBoxColumn468
        '
        Me.DataGridViewTextBoxColumn468.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn468.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn468.Name = "DataGridViewTextBoxColumn468"
        '
        'DataGridViewTextBoxColumn469
        '
        Me.DataGridViewTextBoxColumn469.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn469.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn469.Name = "DataGridViewTextBoxColumn469"
        '
        'DataGridViewTextBoxColumn470
        '
        Me.DataGridViewTextBoxColumn470.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn470.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn470.Name = "DataGridViewTextBoxColumn470"
        '
        'DataGridViewTextBoxColumn471
        '
        Me.DataGridViewTextBoxColumn471.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn471.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn471.Name = "DataGridViewTextBoxColumn471"
        '
        'DataGridViewTextBoxColumn472
        '
        Me.DataGridViewTextBoxColumn472.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn472.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn472.Name = "DataGridViewTextBoxColumn472"
        '
        'DataGridViewTextBoxColumn473
        '
        Me.DataGridViewTextBoxColumn473.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn473.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn473.Name = "DataGridViewTextBoxColumn473"
        '
        'DataGridViewTextBoxColumn474
        '
        Me.DataGridViewTextBoxColumn474.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn474.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn474.Name = "DataGridViewTextBoxColumn474"
        '
        'DataGridViewTextBoxColumn475
        '
        Me.DataGridViewTextBoxColumn475.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn475.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn475.Name = "DataGridViewTextBoxColumn475"
        '
        'DataGridViewTextBoxColumn476
        '
        Me.DataGridViewTextBoxColumn476.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn476.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn476.Name = "DataGridViewTextBoxColumn476"
        '
        'DataGridViewTextBoxColumn477
        '
        Me.DataGridViewTextBoxColumn477.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn477.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn477.Name = "DataGridViewTextBoxColumn477"
        '
        'DataGridViewTextBoxColumn478
        '
        Me.DataGridViewTextBoxColumn478.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn478.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn478.Name = "DataGridViewTextBoxColumn478"
        '
        'COMP_MICROBindingSource
        '
        Me.COMP_MICROBindingSource.DataMember = "COMP_MICRO"
        Me.COMP_MICROBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TRAC
        '
        Me.TRAC.Controls.Add(Me.TabControl7)
        Me.TRAC.Location = New System.Drawing.Point(4, 22)
        Me.TRAC.Name = "TRAC"
        Me.TRAC.Padding = New System.Windows.Forms.Padding(3)
        Me.TRAC.Size = New System.Drawing.Size(1324, 625)
        Me.TRAC.TabIndex = 1
        Me.TRAC.Text = "Tração"
        Me.TRAC.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage15)
        Me.TabControl7.Controls.Add(Me.TabPage16)
        Me.TabControl7.Controls.Add(Me.TabPage17)
        Me.TabControl7.Controls.Add(Me.TabPage18)
        Me.TabControl7.Controls.Add(Me.TabPage19)
        Me.TabControl7.Controls.Add(Me.TabPage20)
        Me.TabControl7.Controls.Add(Me.TabPage21)
        Me.TabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl7.Location = New System.Drawing.Point(3, 3)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(1318, 619)
        Me.TabControl7.TabIndex = 4
        '
        'TabPage15
        '
        Me.TabPage15.AutoScroll = True
        Me.TabPage15.Controls.Add(Me.TRAC_BROCADataGridView)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Estaca Broca"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'TRAC_BROCADataGridView
        '
        Me.TRAC_BROCADataGridView.AllowUserToAddRows = False
        Me.TRAC_BROCADataGridView.AutoGenerateColumns = False
        Me.TRAC_BROCADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub

End Class
