Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage2.Controls.Add(Me.CKB_HELICE_L)
        Me.TabPage2.Controls.Add(Me.CALCULAR_HELICE)
        Me.TabPage2.Controls.Add(Me.Btn_calc_hel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Estaca Hélice Contínua"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(657, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(61, 13)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "Custo Total"
        '
        'SOMA_HELICE
        '
        Me.SOMA_HELICE.Location = New System.Drawing.Point(657, 42)
        Me.SOMA_HELICE.Name = "SOMA_HELICE"
        Me.SOMA_HELICE.Size = New System.Drawing.Size(108, 20)
        Me.SOMA_HELICE.TabIndex = 32
        Me.SOMA_HELICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SOL_HELICEDataGridView
        '
        Me.SOL_HELICEDataGridView.AllowUserToAddRows = False
        Me.SOL_HELICEDataGridView.AutoGenerateColumns = False
        Me.SOL_HELICEDataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle91.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle91.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SOL_HELICEDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle91
        Me.SOL_HELICEDataGridView.ColumnHeadersHeight = 50
        Me.SOL_HELICEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SOL_HELICEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150})
        Me.SOL_HELICEDataGridView.DataSource = Me.SOL_HELICEBindingSource
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle92.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle92.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SOL_HELICEDataGridView.DefaultCellStyle = DataGridViewCellStyle92
        Me.SOL_HELICEDataGridView.Location = New System.Drawing.Point(657, 68)
        Me.SOL_HELICEDataGridView.Name = "SOL_HELICEDataGridView"
        Me.SOL_HELICEDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SOL_HELICEDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle93
        Me.SOL_HELICEDataGridView.Size = New System.Drawing.Size(669, 373)
        Me.SOL_HELICEDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "ROT_CALC"
        Me.DataGridViewTextBoxColumn144.HeaderText = "Rótulo Calculado"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 60
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "EMBUT_CALC"
        Me.DataGridViewTextBoxColumn145.HeaderText = "Embutimento Calculado (m) "
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.Width = 80
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "QNTD_CALC"
        Me.DataGridViewTextBoxColumn146.HeaderText = "Quantidade de Estacas Calculada"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.Width = 120
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "BLOCO"
        Me.DataGridViewTextBoxColumn147.HeaderText = "Bloco Referente "
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.Width = 75
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "FSD/FRD"
        Me.DataGridViewTextBoxColumn148.HeaderText = "Carga Solicitante / Carga Resistente "
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.Width = 120
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "C_EST/C_GEO"
        Me.DataGridViewTextBoxColumn149.HeaderText = "Carga Solicitante / Capacidade Estrutural "
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.Width = 120
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "CUSTO"
        Me.DataGridViewTextBoxColumn150.HeaderText = "Preço Total (R$)"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.Width = 90
        '
        'SOL_HELICEBindingSource
        '
        Me.SOL_HELICEBindingSource.DataMember = "SOL_HELICE"
        Me.SOL_HELICEBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'ENT_HELICEDataGridView
        '
        Me.ENT_HELICEDataGridView.AllowUserToAddRows = False
        Me.ENT_HELICEDataGridView.AutoGenerateColumns = False
        Me.ENT_HELICEDataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle94.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ENT_HELICEDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle94
        Me.ENT_HELICEDataGridView.ColumnHeadersHeight = 50
        Me.ENT_HELICEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ENT_HELICEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143})
        Me.ENT_HELICEDataGridView.DataSource = Me.ENT_HELICEBindingSource
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ENT_HELICEDataGridView.DefaultCellStyle = DataGridViewCellStyle95
        Me.ENT_HELICEDataGridView.Location = New System.Drawing.Point(386, 68)
        Me.ENT_HELICEDataGridView.Name = "ENT_HELICEDataGridView"
        Me.ENT_HELICEDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ENT_HELICEDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle96
        Me.ENT_HELICEDataGridView.Size = New System.Drawing.Size(267, 373)
        Me.ENT_HELICEDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "ROT_ADOT"
        Me.DataGridViewTextBoxColumn140.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn140.HeaderText = "Rótulo Desejado"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn140.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn140.Width = 83
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "EMB_ADOT"
        Me.DataGridViewTextBoxColumn141.HeaderText = "Embutimento Desejado (m) "
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn141.Width = 80
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "QNTD_ADOT"
        Me.DataGridViewTextBoxColumn142.HeaderText = "Quantidade de Estacas Desejada"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 101
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "BLOCO_ADOT"
        Me.DataGridViewTextBoxColumn143.DataSource = Me.DEF_BLOCOBindingSource
        Me.DataGridViewTextBoxColumn143.DisplayMember = "ROTULO"
        Me.DataGridViewTextBoxColumn143.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn143.HeaderText = "Bloco Adotado"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn143.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn143.Visible = False
        Me.DataGridViewTextBoxColumn143.Width = 80
        '
        'DEF_BLOCOBindingSource
        '
        Me.DEF_BLOCOBindingSource.DataMember = "DEF_BLOCO"
        Me.DEF_BLOCOBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'ENT_HELICEBindingSource
        '
        Me.ENT_HELICEBindingSource.DataMember = "ENT_HELICE"
        Me.ENT_HELICEBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'PILARES_CARGAS_DGV_HELICE
        '
        Me.PILARES_CARGAS_DGV_HELICE.AllowUserToAddRows = False
        Me.PILARES_CARGAS_DGV_HELICE.AutoGenerateColumns = False
        Me.PILARES_CARGAS_DGV_HELICE.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PILARES_CARGAS_DGV_HELICE.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle97
        Me.PILARES_CARGAS_DGV_HELICE.ColumnHeadersHeight = 50
        Me.PILARES_CARGAS_DGV_HELICE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PILARES_CARGAS_DGV_HELICE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139})
        Me.PILARES_CARGAS_DGV_HELICE.DataSource = Me.PILARES_CARGASBindingSource
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PILARES_CARGAS_DGV_HELICE.DefaultCellStyle = DataGridViewCellStyle98
        Me.PILARES_CARGAS_DGV_HELICE.Location = New System.Drawing.Point(6, 68)
        Me.PILARES_CARGAS_DGV_HELICE.Name = "PILARES_CARGAS_DGV_HELICE"
        Me.PILARES_CARGAS_DGV_HELICE.RowHeadersWidth = 15
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PILARES_CARGAS_DGV_HELICE.RowsDefaultCellStyle = DataGridViewCellStyle99
        Me.PILARES_CARGAS_DGV_HELICE.Size = New System.Drawing.Size(374, 373)
        Me.PILARES_CARGAS_DGV_HELICE.TabIndex = 3
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "PILAR"
        Me.DataGridViewTextBoxColumn135.HeaderText = "Rótulo do Pilar "
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.Width = 80
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "CARGA_VERTICAL"
        Me.DataGridViewTextBoxColumn136.HeaderText = "Carga Vertical (tf)"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.Width = 70
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "MOMENTO_X"
        Me.DataGridViewTextBoxColumn137.HeaderText = "Momento na direção ""X"" (tf.m)"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Width = 75
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "MOMENTO_Y"
        Me.DataGridViewTextBoxColumn138.HeaderText = "Momento na direção ""Y"" (tf.m)"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Width = 75
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn139.HeaderText = "Furo "
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 57
        '
        'APAGA_PILAR_HELICE
        '
        Me.APAGA_PILAR_HELICE.Location = New System.Drawing.Point(6, 485)
        Me.APAGA_PILAR_HELICE.Name = "APAGA_PILAR_HELICE"
        Me.APAGA_PILAR_HELICE.Size = New System.Drawing.Size(374, 23)
        Me.APAGA_PILAR_HELICE.TabIndex = 31
        Me.APAGA_PILAR_HELICE.Text = "Apagar Linha"
        Me.APAGA_PILAR_HELICE.UseVisualStyleBackColor = True
        '
        'LABEL_02
        '
        Me.LABEL_02.AutoSize = True
        Me.LABEL_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABEL_02.ForeColor = System.Drawing.Color.Red
        Me.LABEL_02.Location = New System.Drawing.Point(386, 121)
        Me.LABEL_02.Name = "LABEL_02"
        Me.LABEL_02.Size = New System.Drawing.Size(824, 13)
        Me.LABEL_02.TabIndex = 28
        Me.LABEL_02.Text = "PARA CALCULAR A SOLUÇÃO EM ESTACA HÉLICE CONTÍNUA DEFINA INICIALMENTE ALGUMAS GEOM" &
    "ETRIAS DE SEÇÃO TRANSVERSAL "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PAD_QTD_HELICE)
        Me.GroupBox2.Controls.Add(Me.PAD_EMBUT_HELICE)
        Me.GroupBox2.Controls.Add(Me.PAD_ROTULO_HELICE)
        Me.GroupBox2.Location = New System.Drawing.Point(386, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(267, 62)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Valores Padronizados de:"
        '
        'PAD_QTD_HELICE
        '
        Me.PAD_QTD_HELICE.Location = New System.Drawing.Point(165, 36)
        Me.PAD_QTD_HELICE.Name = "PAD_QTD_HELICE"
        Me.PAD_QTD_HELICE.Size = New System.Drawing.Size(102, 20)
        Me.PAD_QTD_HELICE.TabIndex = 3
        Me.PAD_QTD_HELICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_EMBUT_HELICE
        '
        Me.PAD_EMBUT_HELICE.Location = New System.Drawing.Point(86, 36)
        Me.PAD_EMBUT_HELICE.Name = "PAD_EMBUT_HELICE"
        Me.PAD_EMBUT_HELICE.Size = New System.Drawing.Size(73, 20)
        Me.PAD_EMBUT_HELICE.TabIndex = 2
        Me.PAD_EMBUT_HELICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_ROTULO_HELICE
        '
        Me.PAD_ROTULO_HELICE.FormattingEnabled = True
        Me.PAD_ROTULO_HELICE.Location = New System.Drawing.Point(0, 35)
        Me.PAD_ROTULO_HELICE.Name = "PAD_ROTULO_HELICE"
        Me.PAD_ROTULO_HELICE.Size = New System.Drawing.Size(80, 21)
        Me.PAD_ROTULO_HELICE.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(398, 459)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(341, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Considerações quanto ao Cálculo da Capacidade de Carga da Estaca:"
        '
        'ADICIONA_PILAR_HELICE
        '
        Me.ADICIONA_PILAR_HELICE.Location = New System.Drawing.Point(6, 449)
        Me.ADICIONA_PILAR_HELICE.Name = "ADICIONA_PILAR_HELICE"
        Me.ADICIONA_PILAR_HELICE.Size = New System.Drawing.Size(374, 23)
        Me.ADICIONA_PILAR_HELICE.TabIndex = 15
        Me.ADICIONA_PILAR_HELICE.Text = "Adicionar Linha"
        Me.ADICIONA_PILAR_HELICE.UseVisualStyleBackColor = True
        '
        'CKB_HELICE_P
        '
        Me.CKB_HELICE_P.AutoSize = True
        Me.CKB_HELICE_P.Checked = True
        Me.CKB_HELICE_P.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_HELICE_P.Location = New System.Drawing.Point(546, 485)
        Me.CKB_HELICE_P.Name = "CKB_HELICE_P"
        Me.CKB_HELICE_P.Size = New System.Drawing.Size(127, 17)
        Me.CKB_HELICE_P.TabIndex = 14
        Me.CKB_HELICE_P.Text = "Resistência de Ponta"
        Me.CKB_HELICE_P.UseVisualStyleBackColor = True
        '
        'CKB_HELICE_L
        '
        Me.CKB_HELICE_L.AutoSize = True
        Me.CKB_HELICE_L.Checked = True
        Me.CKB_HELICE_L.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_HELICE_L.Location = New System.Drawing.Point(401, 485)
        Me.CKB_HELICE_L.Name = "CKB_HELICE_L"
        Me.CKB_HELICE_L.Size = New System.Drawing.Size(119, 17)
        Me.CKB_HELICE_L.TabIndex = 12
        Me.CKB_HELICE_L.Text = "Resistência Lateral "
        Me.CKB_HELICE_L.UseVisualStyleBackColor = True
        '
        'CALCULAR_HELICE
        '
        Me.CALCULAR_HELICE.BackColor = System.Drawing.Color.Transparent
        Me.CALCULAR_HELICE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CALCULAR_HELICE.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CALCULAR_HELICE.Location = New System.Drawing.Point(168, 531)
        Me.CALCULAR_HELICE.Name = "CALCULAR_HELICE"
        Me.CALCULAR_HELICE.Size = New System.Drawing.Size(212, 23)
        Me.CALCULAR_HELICE.TabIndex = 10
        Me.CALCULAR_HELICE.Text = "Calcular"
        Me.CALCULAR_HELICE.UseVisualStyleBackColor = False
        '
        'Btn_calc_hel
        '
        Me.Btn_calc_hel.Location = New System.Drawing.Point(166, 314)
        Me.Btn_calc_hel.Name = "Btn_calc_hel"
        Me.Btn_calc_hel.Size = New System.Drawing.Size(75, 23)
        Me.Btn_calc_hel.TabIndex = 3
        Me.Btn_calc_hel.Text = "Calcular"
        Me.Btn_calc_hel.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.SOMA_QUADRADA)
        Me.TabPage3.Controls.Add(Me.SOL_QUADRADADataGridView)
        Me.TabPage3.Controls.Add(Me.PILARES_CARGAS_DGV_QUADRADA)
        Me.TabPage3.Controls.Add(Me.ENT_QUADRADADataGridView)
        Me.TabPage3.Controls.Add(Me.APAGA_PILAR_QUADRADA)
        Me.TabPage3.Controls.Add(Me.LABEL_03)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.ADICIONA_PILAR_QUADRADA)
        Me.TabPage3.Controls.Add(Me.CKB_QUADRADA_P)
        Me.TabPage3.Controls.Add(Me.CKB_QUADRADA_L)
        Me.TabPage3.Controls.Add(Me.CALCULAR_QUADRADA)
        Me.TabPage3.Controls.Add(Me.Btn_calc_quad)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Estaca Pré Moldada Quadrada"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(657, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(61, 13)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "Custo Total"
        '
        'SOMA_QUADRADA
        '
        Me.SOMA_QUADRADA.Location = New System.Drawing.Point(657, 42)
        Me.SOMA_QUADRADA.Name = "SOMA_QUADRADA"
        Me.SOMA_QUADRADA.Size = New System.Drawing.Size(108, 20)
        Me.SOMA_QUADRADA.TabIndex = 33
        Me.SOMA_QUADRADA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SOL_QUADRADADataGridView
        '
        Me.SOL_QUADRADADataGridView.AllowUserToAddRows = False
        Me.SOL_QUADRADADataGridView.AutoGenerateColumns = False
        Me.SOL_QUADRADADataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle100.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle100.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle100.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SOL_QUADRADADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle100
        Me.SOL_QUADRADADataGridView.ColumnHeadersHeight = 50
        Me.SOL_QUADRADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SOL_QUADRADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166})
        Me.SOL_QUADRADADataGridView.DataSource = Me.SOL_QUADRADABindingSource
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SOL_QUADRADADataGridView.DefaultCellStyle = DataGridViewCellStyle101
        Me.SOL_QUADRADADataGridView.Location = New System.Drawing.Point(657, 68)
        Me.SOL_QUADRADADataGridView.Name = "SOL_QUADRADADataGridView"
        Me.SOL_QUADRADADataGridView.RowHeadersVisible = False
        Me.SOL_QUADRADADataGridView.Size = New System.Drawing.Size(669, 373)
        Me.SOL_QUADRADADataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "ROT_CALC"
        Me.DataGridViewTextBoxColumn160.HeaderText = "Rótulo Calculado"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.Width = 60
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "EMBUT_CALC"
        Me.DataGridViewTextBoxColumn161.HeaderText = "Embutimento Calculado (m) "
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.Width = 80
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "QNTD_CALC"
        Me.DataGridViewTextBoxColumn162.HeaderText = "Quantidade de Estacas Calculada "
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.Width = 120
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "BLOCO"
        Me.DataGridViewTextBoxColumn163.HeaderText = "Bloco Referente "
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.Width = 75
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "FSD/FRD"
        Me.DataGridViewTextBoxColumn164.HeaderText = "Carga Solicitante / Carga Resistente "
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.Width = 120
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "C_EST/C_GEO"
        Me.DataGridViewTextBoxColumn165.HeaderText = "Carga Solicitante / Capacidade Estrutural "
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.Width = 120
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "CUSTO"
        Me.DataGridViewTextBoxColumn166.HeaderText = "Preço Total (R$)"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.Width = 90
        '
        'SOL_QUADRADABindingSource
        '
        Me.SOL_QUADRADABindingSource.DataMember = "SOL_QUADRADA"
        Me.SOL_QUADRADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'PILARES_CARGAS_DGV_QUADRADA
        '
        Me.PILARES_CARGAS_DGV_QUADRADA.AllowUserToAddRows = False
        Me.PILARES_CARGAS_DGV_QUADRADA.AutoGenerateColumns = False
        Me.PILARES_CARGAS_DGV_QUADRADA.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle102.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PILARES_CARGAS_DGV_QUADRADA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle102
        Me.PILARES_CARGAS_DGV_QUADRADA.ColumnHeadersHeight = 50
        Me.PILARES_CARGAS_DGV_QUADRADA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PILARES_CARGAS_DGV_QUADRADA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159})
        Me.PILARES_CARGAS_DGV_QUADRADA.DataSource = Me.PILARES_CARGASBindingSource
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PILARES_CARGAS_DGV_QUADRADA.DefaultCellStyle = DataGridViewCellStyle103
        Me.PILARES_CARGAS_DGV_QUADRADA.Location = New System.Drawing.Point(6, 68)
        Me.PILARES_CARGAS_DGV_QUADRADA.Name = "PILARES_CARGAS_DGV_QUADRADA"
        Me.PILARES_CARGAS_DGV_QUADRADA.RowHeadersWidth = 15
        Me.PILARES_CARGAS_DGV_QUADRADA.Size = New System.Drawing.Size(374, 373)
        Me.PILARES_CARGAS_DGV_QUADRADA.TabIndex = 3
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "PILAR"
        Me.DataGridViewTextBoxColumn155.HeaderText = "Rótulo do Pilar "
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.Width = 80
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "CARGA_VERTICAL"
        Me.DataGridViewTextBoxColumn156.HeaderText = "Carga Vertical (tf)"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.Width = 70
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "MOMENTO_X"
        Me.DataGridViewTextBoxColumn157.HeaderText = "Momento na direção ""X"" (tf.m)"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.Width = 75
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "MOMENTO_Y"
        Me.DataGridViewTextBoxColumn158.HeaderText = "Momento na direção ""Y"" (tf.m)"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.Width = 75
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn159.HeaderText = "Furo "
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.Width = 57
        '
        'ENT_QUADRADADataGridView
        '
        Me.ENT_QUADRADADataGridView.AllowUserToAddRows = False
        Me.ENT_QUADRADADataGridView.AutoGenerateColumns = False
        Me.ENT_QUADRADADataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle104.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle104.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle104.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle104.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle104.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ENT_QUADRADADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle104
        Me.ENT_QUADRADADataGridView.ColumnHeadersHeight = 50
        Me.ENT_QUADRADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ENT_QUADRADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154})
        Me.ENT_QUADRADADataGridView.DataSource = Me.ENT_QUADRADABindingSource
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ENT_QUADRADADataGridView.DefaultCellStyle = DataGridViewCellStyle105
        Me.ENT_QUADRADADataGridView.Location = New System.Drawing.Point(386, 68)
        Me.ENT_QUADRADADataGridView.Name = "ENT_QUADRADADataGridView"
        Me.ENT_QUADRADADataGridView.RowHeadersVisible = False
        Me.ENT_QUADRADADataGridView.Size = New System.Drawing.Size(267, 373)
        Me.ENT_QUADRADADataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "ROT_ADOT"
        Me.DataGridViewTextBoxColumn151.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn151.HeaderText = "Rótulo Desejado"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn151.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn151.Width = 83
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "EMB_ADOT"
        Me.DataGridViewTextBoxColumn152.HeaderText = "Embutimento Desejado (m) "
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.Width = 80
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "QNTD_ADOT"
        Me.DataGridViewTextBoxColumn153.HeaderText = "Quantidade de Estacas Desejada"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.Width = 101
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "BLOCO_ADOT"
        Me.DataGridViewTextBoxColumn154.DataSource = Me.DEF_BLOCOBindingSource
        Me.DataGridViewTextBoxColumn154.DisplayMember = "ROTULO"
        Me.DataGridViewTextBoxColumn154.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn154.HeaderText = "Bloco Adotado"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn154.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn154.Visible = False
        Me.DataGridViewTextBoxColumn154.Width = 80
        '
        'ENT_QUADRADABindingSource
        '
        Me.ENT_QUADRADABindingSource.DataMember = "ENT_QUADRADA"
        Me.ENT_QUADRADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'APAGA_PILAR_QUADRADA
        '
        Me.APAGA_PILAR_QUADRADA.Location = New System.Drawing.Point(6, 485)
        Me.APAGA_PILAR_QUADRADA.Name = "APAGA_PILAR_QUADRADA"
        Me.APAGA_PILAR_QUADRADA.Size = New System.Drawing.Size(374, 23)
        Me.APAGA_PILAR_QUADRADA.TabIndex = 32
        Me.APAGA_PILAR_QUADRADA.Text = "Apagar Linha"
        Me.APAGA_PILAR_QUADRADA.UseVisualStyleBackColor = True
        '
        'LABEL_03
        '
        Me.LABEL_03.AutoSize = True
        Me.LABEL_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABEL_03.ForeColor = System.Drawing.Color.Red
        Me.LABEL_03.Location = New System.Drawing.Point(386, 121)
        Me.LABEL_03.Name = "LABEL_03"
        Me.LABEL_03.Size = New System.Drawing.Size(874, 13)
        Me.LABEL_03.TabIndex = 27
        Me.LABEL_03.Text = "PARA CALCULAR A SOLUÇÃO EM ESTACA PRÉ-MOLDADA QUADRADA DEFINA INICIALMENTE ALGUMA" &
    "S GEOMETRIAS DE SEÇÃO TRANSVERSAL "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PAD_QTD_QUADRADA)
        Me.GroupBox3.Controls.Add(Me.PAD_EMBUT_QUADRADA)
        Me.GroupBox3.Controls.Add(Me.PAD_ROTULO_QUADRADA)
        Me.GroupBox3.Location = New System.Drawing.Point(386, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(267, 62)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Valores Padronizados de:"
        '
        'PAD_QTD_QUADRADA
        '
        Me.PAD_QTD_QUADRADA.Location = New System.Drawing.Point(165, 36)
        Me.PAD_QTD_QUADRADA.Name = "PAD_QTD_QUADRADA"
        Me.PAD_QTD_QUADRADA.Size = New System.Drawing.Size(102, 20)
        Me.PAD_QTD_QUADRADA.TabIndex = 3
        Me.PAD_QTD_QUADRADA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_EMBUT_QUADRADA
        '
        Me.PAD_EMBUT_QUADRADA.Location = New System.Drawing.Point(86, 36)
        Me.PAD_EMBUT_QUADRADA.Name = "PAD_EMBUT_QUADRADA"
        Me.PAD_EMBUT_QUADRADA.Size = New System.Drawing.Size(73, 20)
        Me.PAD_EMBUT_QUADRADA.TabIndex = 2
        Me.PAD_EMBUT_QUADRADA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_ROTULO_QUADRADA
        '
        Me.PAD_ROTULO_QUADRADA.FormattingEnabled = True
        Me.PAD_ROTULO_QUADRADA.Location = New System.Drawing.Point(0, 35)
        Me.PAD_ROTULO_QUADRADA.Name = "PAD_ROTULO_QUADRADA"
        Me.PAD_ROTULO_QUADRADA.Size = New System.Drawing.Size(80, 21)
        Me.PAD_ROTULO_QUADRADA.TabIndex = 0
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(398, 459)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(341, 13)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Considerações quanto ao Cálculo da Capacidade de Carga da Estaca:"
        '
        'ADICIONA_PILAR_QUADRADA
        '
        Me.ADICIONA_PILAR_QUADRADA.Location = New System.Drawing.Point(6, 449)
        Me.ADICIONA_PILAR_QUADRADA.Name = "ADICIONA_PILAR_QUADRADA"
        Me.ADICIONA_PILAR_QUADRADA.Size = New System.Drawing.Size(374, 23)
        Me.ADICIONA_PILAR_QUADRADA.TabIndex = 15
        Me.ADICIONA_PILAR_QUADRADA.Text = "Adicionar Linha"
        Me.ADICIONA_PILAR_QUADRADA.UseVisualStyleBackColor = True
        '
        'CKB_QUADRADA_P
        '
        Me.CKB_QUADRADA_P.AutoSize = True
        Me.CKB_QUADRADA_P.Checked = True
        Me.CKB_QUADRADA_P.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_QUADRADA_P.Location = New System.Drawing.Point(546, 485)
        Me.CKB_QUADRADA_P.Name = "CKB_QUADRADA_P"
        Me.CKB_QUADRADA_P.Size = New System.Drawing.Size(127, 17)
        Me.CKB_QUADRADA_P.TabIndex = 14
        Me.CKB_QUADRADA_P.Text = "Resistência de Ponta"
        Me.CKB_QUADRADA_P.UseVisualStyleBackColor = True
        '
        'CKB_QUADRADA_L
        '
        Me.CKB_QUADRADA_L.AutoSize = True
        Me.CKB_QUADRADA_L.Checked = True
        Me.CKB_QUADRADA_L.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKB_QUADRADA_L.Location = New System.Drawing.Point(401, 485)
        Me.CKB_QUADRADA_L.Name = "CKB_QUADRADA_L"
        Me.CKB_QUADRADA_L.Size = New System.Drawing.Size(119, 17)
        Me.CKB_QUADRADA_L.TabIndex = 12
        Me.CKB_QUADRADA_L.Text = "Resistência Lateral "
        Me.CKB_QUADRADA_L.UseVisualStyleBackColor = True
        '
        'CALCULAR_QUADRADA
        '
        Me.CALCULAR_QUADRADA.BackColor = System.Drawing.Color.Transparent
        Me.CALCULAR_QUADRADA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CALCULAR_QUADRADA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CALCULAR_QUADRADA.Location = New System.Drawing.Point(168, 531)
        Me.CALCULAR_QUADRADA.Name = "CALCULAR_QUADRADA"
        Me.CALCULAR_QUADRADA.Size = New System.Drawing.Size(212, 23)
        Me.CALCULAR_QUADRADA.TabIndex = 10
        Me.CALCULAR_QUADRADA.Text = "Calcular"
        Me.CALCULAR_QUADRADA.UseVisualStyleBackColor = False
        '
        'Btn_calc_quad
        '
        Me.Btn_calc_quad.Location = New System.Drawing.Point(133, 305)
        Me.Btn_calc_quad.Name = "Btn_calc_quad"
        Me.Btn_calc_quad.Size = New System.Drawing.Size(75, 23)
        Me.Btn_calc_quad.TabIndex = 3
        Me.Btn_calc_quad.Text = "Calcular"
        Me.Btn_calc_quad.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.SOMA_VAZADA)
        Me.TabPage4.Controls.Add(Me.SOL_VAZADADataGridView)
        Me.TabPage4.Controls.Add(Me.ENT_VAZADADataGridView)
        Me.TabPage4.Controls.Add(Me.PILARES_CARGAS_DGV_VAZADA)
        Me.TabPage4.Controls.Add(Me.APAGA_PILAR_VAZADA)
        Me.TabPage4.Controls.Add(Me.LABEL_04)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Controls.Add(Me.ADICIONA_PILAR_VAZADA)
        Me.TabPage4.Controls.Add(Me.CKB_VAZADA_P)
        Me.TabPage4.Controls.Add(Me.CKB_VAZADA_L)
        Me.TabPage4.Controls.Add(Me.CALCULAR_VAZADA)
        Me.TabPage4.Controls.Add(Me.Btn_calc_vazada)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Estaca Pré Moldada Vazada"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(657, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(61, 13)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "Custo Total"
        '
        'SOMA_VAZADA
        '
        Me.SOMA_VAZADA.Location = New System.Drawing.Point(657, 42)
        Me.SOMA_VAZADA.Name = "SOMA_VAZADA"
        Me.SOMA_VAZADA.Size = New System.Drawing.Size(108, 20)
        Me.SOMA_VAZADA.TabIndex = 33
        Me.SOMA_VAZADA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SOL_VAZADADataGridView
        '
        Me.SOL_VAZADADataGridView.AllowUserToAddRows = False
        Me.SOL_VAZADADataGridView.AutoGenerateColumns = False
        Me.SOL_VAZADADataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle106.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle106.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle106.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle106.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle106.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SOL_VAZADADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle106
        Me.SOL_VAZADADataGridView.ColumnHeadersHeight = 50
        Me.SOL_VAZADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180, Me.DataGridViewTextBoxColumn181, Me.DataGridViewTextBoxColumn182})
        Me.SOL_VAZADADataGridView.DataSource = Me.SOL_VAZADABindingSource
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle107.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SOL_VAZADADataGridView.DefaultCellStyle = DataGridViewCellStyle107
        Me.SOL_VAZADADataGridView.Location = New System.Drawing.Point(657, 68)
        Me.SOL_VAZADADataGridView.Name = "SOL_VAZADADataGridView"
        Me.SOL_VAZADADataGridView.RowHeadersVisible = False
        Me.SOL_VAZADADataGridView.Size = New System.Drawing.Size(669, 373)
        Me.SOL_VAZADADataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "ROT_CALC"
        Me.DataGridViewTextBoxColumn176.HeaderText = "Rótulo Calculado"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        Me.DataGridViewTextBoxColumn176.Width = 60
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "EMBUT_CALC"
        Me.DataGridViewTextBoxColumn177.HeaderText = "Embutimento Calculado (m) "
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        Me.DataGridViewTextBoxColumn177.Width = 80
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "QNTD_CALC"
        Me.DataGridViewTextBoxColumn178.HeaderText = "Quantidade de Estacas Calculada"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        Me.DataGridViewTextBoxColumn178.Width = 120
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "BLOCO"
        Me.DataGridViewTextBoxColumn179.HeaderText = "Bloco Referente "
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        Me.DataGridViewTextBoxColumn179.Width = 75
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "FSD/FRD"
        Me.DataGridViewTextBoxColumn180.HeaderText = "Carga Solicitante / Carga Resistente "
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        Me.DataGridViewTextBoxColumn180.Width = 120
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.DataPropertyName = "C_EST/C_GEO"
        Me.DataGridViewTextBoxColumn181.HeaderText = "Carga Solicitante / Capacidade Estrutural "
        Me.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        Me.DataGridViewTextBoxColumn181.Width = 120
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.DataPropertyName = "CUSTO"
        Me.DataGridViewTextBoxColumn182.HeaderText = "Preço Total (R$)"
        Me.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        Me.DataGridViewTextBoxColumn182.Width = 90
        '
        'SOL_VAZADABindingSource
        '
        Me.SOL_VAZADABindingSource.DataMember = "SOL_VAZADA"
        Me.SOL_VAZADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'ENT_VAZADADataGridView
        '
        Me.ENT_VAZADADataGridView.AllowUserToAddRows = False
        Me.ENT_VAZADADataGridView.AutoGenerateColumns = False
        Me.ENT_VAZADADataGridView.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle108.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle108.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle108.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ENT_VAZADADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle108
        Me.ENT_VAZADADataGridView.ColumnHeadersHeight = 50
        Me.ENT_VAZADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175})
        Me.ENT_VAZADADataGridView.DataSource = Me.ENT_VAZADABindingSource
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle109.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ENT_VAZADADataGridView.DefaultCellStyle = DataGridViewCellStyle109
        Me.ENT_VAZADADataGridView.Location = New System.Drawing.Point(386, 68)
        Me.ENT_VAZADADataGridView.Name = "ENT_VAZADADataGridView"
        Me.ENT_VAZADADataGridView.RowHeadersVisible = False
        Me.ENT_VAZADADataGridView.Size = New System.Drawing.Size(267, 373)
        Me.ENT_VAZADADataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "ROT_ADOT"
        Me.DataGridViewTextBoxColumn172.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn172.HeaderText = "Rótulo Desejado"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn172.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn172.Width = 83
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "EMB_ADOT"
        Me.DataGridViewTextBoxColumn173.HeaderText = "Embutimento Desejado (m) "
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.Width = 80
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "QNTD_ADOT"
        Me.DataGridViewTextBoxColumn174.HeaderText = "Quantidade de Estacas Desejada"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.Width = 101
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "BLOCO_ADOT"
        Me.DataGridViewTextBoxColumn175.DataSource = Me.DEF_BLOCOBindingSource
        Me.DataGridViewTextBoxColumn175.DisplayMember = "ROTULO"
        Me.DataGridViewTextBoxColumn175.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn175.HeaderText = "Bloco Adotado"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        Me.DataGridViewTextBoxColumn175.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn175.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn175.Visible = False
        Me.DataGridViewTextBoxColumn175.Width = 80
        '
        'ENT_VAZADABindingSource
        '
        Me.ENT_VAZADABindingSource.DataMember = "ENT_VAZADA"
        Me.ENT_VAZADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'PILARES_CARGAS_DGV_VAZADA
        '
        Me.PILARES_CARGAS_DGV_VAZADA.AllowUserToAddRows = False
        Me.PILARES_CARGAS_DGV_VAZADA.AutoGenerateColumns = False
        Me.PILARES_CARGAS_DGV_VAZADA.BackgroundColor = System.Drawing.Color.Azure
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle110.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle110.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle110.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle110.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle110.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PILARES_CARGAS_DGV_VAZADA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle110
        Me.PILARES_CARGAS_DGV_VAZADA.ColumnHeadersHeight = 50
        Me.PILARES_CARGAS_DGV_VAZADA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171})
        Me.PILARES_CARGAS_DGV_VAZADA.DataSource = Me.PILARES_CARGASBindingSource
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle111.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle111.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle111.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle111.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle111.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PILARES_CARGAS_DGV_VAZADA.DefaultCellStyle = DataGridViewCellStyle111
        Me.PILARES_CARGAS_DGV_VAZADA.Location = New System.Drawing.Point(6, 68)
        Me.PILARES_CARGAS_DGV_VAZADA.Name = "PILARES_CARGAS_DGV_VAZADA"
        Me.PILARES_CARGAS_DGV_VAZADA.RowHeadersWidth = 15
        Me.PILARES_CARGAS_DGV_VAZADA.Size = New System.Drawing.Size(374, 373)
        Me.PILARES_CARGAS_DGV_VAZADA.TabIndex = 3
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "PILAR"
        Me.DataGridViewTextBoxColumn167.HeaderText = "Rótulo do Pilar "
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.Width = 80
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "CARGA_VERTICAL"
        Me.DataGridViewTextBoxColumn168.HeaderText = "Carga Vertical (tf)"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.Width = 70
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "MOMENTO_X"
        Me.DataGridViewTextBoxColumn169.HeaderText = "Momento na direção ""X"" (tf.m)"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.Width = 75
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "MOMENTO_Y"
        Me.DataGridViewTextBoxColumn170.HeaderText = "Momento na direção ""Y"" (tf.m)"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.Width = 75
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn171.HeaderText = "Furo "
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.Width = 57
        '
        'APAGA_PILAR_VAZADA
        '
        Me.APAGA_PILAR_VAZADA.Location = New System.Drawing.Point(6, 485)
        Me.APAGA_PILAR_VAZADA.Name = "APAGA_PILAR_VAZADA"
        Me.APAGA_PILAR_VAZADA.Size = New System.Drawing.Size(374, 23)
        Me.APAGA_PILAR_VAZADA.TabIndex = 32
        Me.APAGA_PILAR_VAZADA.Text = "Apagar Linha"
        Me.APAGA_PILAR_VAZADA.UseVisualStyleBackColor = True
        '
        'LABEL_04
        '
        Me.LABEL_04.AutoSize = True
        Me.LABEL_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABEL_04.ForeColor = System.Drawing.Color.Red
        Me.LABEL_04.Location = New System.Drawing.Point(386, 121)
        Me.LABEL_04.Name = "LABEL_04"
        Me.LABEL_04.Size = New System.Drawing.Size(854, 13)
        Me.LABEL_04.TabIndex = 26
        Me.LABEL_04.Text = "PARA CALCULAR A SOLUÇÃO EM ESTACA PRÉ-MOLDADA VAZADA DEFINA INICIALMENTE ALGUMAS " &
    "GEOMETRIAS DE SEÇÃO TRANSVERSAL "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PAD_QTD_VAZADA)
        Me.GroupBox4.Controls.Add(Me.PAD_EMBUT_VAZADA)
        Me.GroupBox4.Controls.Add(Me.PAD_ROTULO_VAZADA)
        Me.GroupBox4.Location = New System.Drawing.Point(386, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(267, 62)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Valores Padronizados de:"
        '
        'PAD_QTD_VAZADA
        '
        Me.PAD_QTD_VAZADA.Location = New System.Drawing.Point(165, 36)
        Me.PAD_QTD_VAZADA.Name = "PAD_QTD_VAZADA"
        Me.PAD_QTD_VAZADA.Size = New System.Drawing.Size(102, 20)
        Me.PAD_QTD_VAZADA.TabIndex = 3
        Me.PAD_QTD_VAZADA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_EMBUT_VAZADA
        '
        Me.PAD_EMBUT_VAZADA.Location = New System.Drawing.Point(86, 36)
        Me.PAD_EMBUT_VAZADA.Name = "PAD_EMBUT_VAZADA"
        Me.PAD_EMBUT_VAZADA.Size = New System.Drawing.Size(73, 20)
        Me.PAD_EMBUT_VAZADA.TabIndex = 2
        Me.PAD_EMBUT_VAZADA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAD_ROTULO_VAZADA
        '
        Me.PAD_ROTULO_VAZADA.FormattingEnabled = True
        Me.PAD_ROTULO_VAZADA.Location = New System.Drawing.Point(0, 35)
        Me.PAD_ROTULO_VAZADA.Name = "PAD_ROTULO_VAZADA"
        Me.PAD_ROTULO_VAZADA.Size = New System.Drawing.Size(80, 21)
        Me.PAD_ROTULO_VAZADA.TabIndex = 0
        '
        'Label68
        '
        Me.Label68.AutoSize = True
    End Sub

End Class
