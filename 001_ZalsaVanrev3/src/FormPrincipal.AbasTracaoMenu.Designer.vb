Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrincipal))
        Dim DataGridViewCellStyle407 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TRAC_BROCADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn479, Me.DataGridViewTextBoxColumn480, Me.DataGridViewTextBoxColumn481, Me.DataGridViewTextBoxColumn482, Me.DataGridViewTextBoxColumn483, Me.DataGridViewTextBoxColumn484, Me.DataGridViewTextBoxColumn485, Me.DataGridViewTextBoxColumn486, Me.DataGridViewTextBoxColumn487, Me.DataGridViewTextBoxColumn488, Me.DataGridViewTextBoxColumn489, Me.DataGridViewTextBoxColumn490, Me.DataGridViewTextBoxColumn491, Me.DataGridViewTextBoxColumn492, Me.DataGridViewTextBoxColumn493, Me.DataGridViewTextBoxColumn494, Me.DataGridViewTextBoxColumn495, Me.DataGridViewTextBoxColumn496, Me.DataGridViewTextBoxColumn497, Me.DataGridViewTextBoxColumn498, Me.DataGridViewTextBoxColumn499, Me.DataGridViewTextBoxColumn500})
        Me.TRAC_BROCADataGridView.DataSource = Me.TRAC_BROCABindingSource
        Me.TRAC_BROCADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRAC_BROCADataGridView.Name = "TRAC_BROCADataGridView"
        Me.TRAC_BROCADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.TRAC_BROCADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn479
        '
        Me.DataGridViewTextBoxColumn479.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn479.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn479.Name = "DataGridViewTextBoxColumn479"
        '
        'DataGridViewTextBoxColumn480
        '
        Me.DataGridViewTextBoxColumn480.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn480.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn480.Name = "DataGridViewTextBoxColumn480"
        '
        'DataGridViewTextBoxColumn481
        '
        Me.DataGridViewTextBoxColumn481.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn481.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn481.Name = "DataGridViewTextBoxColumn481"
        '
        'DataGridViewTextBoxColumn482
        '
        Me.DataGridViewTextBoxColumn482.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn482.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn482.Name = "DataGridViewTextBoxColumn482"
        '
        'DataGridViewTextBoxColumn483
        '
        Me.DataGridViewTextBoxColumn483.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn483.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn483.Name = "DataGridViewTextBoxColumn483"
        '
        'DataGridViewTextBoxColumn484
        '
        Me.DataGridViewTextBoxColumn484.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn484.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn484.Name = "DataGridViewTextBoxColumn484"
        '
        'DataGridViewTextBoxColumn485
        '
        Me.DataGridViewTextBoxColumn485.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn485.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn485.Name = "DataGridViewTextBoxColumn485"
        '
        'DataGridViewTextBoxColumn486
        '
        Me.DataGridViewTextBoxColumn486.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn486.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn486.Name = "DataGridViewTextBoxColumn486"
        '
        'DataGridViewTextBoxColumn487
        '
        Me.DataGridViewTextBoxColumn487.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn487.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn487.Name = "DataGridViewTextBoxColumn487"
        '
        'DataGridViewTextBoxColumn488
        '
        Me.DataGridViewTextBoxColumn488.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn488.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn488.Name = "DataGridViewTextBoxColumn488"
        '
        'DataGridViewTextBoxColumn489
        '
        Me.DataGridViewTextBoxColumn489.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn489.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn489.Name = "DataGridViewTextBoxColumn489"
        '
        'DataGridViewTextBoxColumn490
        '
        Me.DataGridViewTextBoxColumn490.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn490.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn490.Name = "DataGridViewTextBoxColumn490"
        '
        'DataGridViewTextBoxColumn491
        '
        Me.DataGridViewTextBoxColumn491.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn491.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn491.Name = "DataGridViewTextBoxColumn491"
        '
        'DataGridViewTextBoxColumn492
        '
        Me.DataGridViewTextBoxColumn492.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn492.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn492.Name = "DataGridViewTextBoxColumn492"
        '
        'DataGridViewTextBoxColumn493
        '
        Me.DataGridViewTextBoxColumn493.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn493.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn493.Name = "DataGridViewTextBoxColumn493"
        '
        'DataGridViewTextBoxColumn494
        '
        Me.DataGridViewTextBoxColumn494.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn494.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn494.Name = "DataGridViewTextBoxColumn494"
        '
        'DataGridViewTextBoxColumn495
        '
        Me.DataGridViewTextBoxColumn495.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn495.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn495.Name = "DataGridViewTextBoxColumn495"
        '
        'DataGridViewTextBoxColumn496
        '
        Me.DataGridViewTextBoxColumn496.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn496.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn496.Name = "DataGridViewTextBoxColumn496"
        '
        'DataGridViewTextBoxColumn497
        '
        Me.DataGridViewTextBoxColumn497.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn497.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn497.Name = "DataGridViewTextBoxColumn497"
        '
        'DataGridViewTextBoxColumn498
        '
        Me.DataGridViewTextBoxColumn498.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn498.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn498.Name = "DataGridViewTextBoxColumn498"
        '
        'DataGridViewTextBoxColumn499
        '
        Me.DataGridViewTextBoxColumn499.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn499.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn499.Name = "DataGridViewTextBoxColumn499"
        '
        'DataGridViewTextBoxColumn500
        '
        Me.DataGridViewTextBoxColumn500.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn500.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn500.Name = "DataGridViewTextBoxColumn500"
        '
        'TRAC_BROCABindingSource
        '
        Me.TRAC_BROCABindingSource.DataMember = "TRAC_BROCA"
        Me.TRAC_BROCABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage16
        '
        Me.TabPage16.AutoScroll = True
        Me.TabPage16.Controls.Add(Me.TRAC_HELICEDataGridView)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "Estaca Hélice Contínua"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'TRAC_HELICEDataGridView
        '
        Me.TRAC_HELICEDataGridView.AllowUserToAddRows = False
        Me.TRAC_HELICEDataGridView.AutoGenerateColumns = False
        Me.TRAC_HELICEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRAC_HELICEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn501, Me.DataGridViewTextBoxColumn502, Me.DataGridViewTextBoxColumn503, Me.DataGridViewTextBoxColumn504, Me.DataGridViewTextBoxColumn505, Me.DataGridViewTextBoxColumn506, Me.DataGridViewTextBoxColumn507, Me.DataGridViewTextBoxColumn508, Me.DataGridViewTextBoxColumn509, Me.DataGridViewTextBoxColumn510, Me.DataGridViewTextBoxColumn511, Me.DataGridViewTextBoxColumn512, Me.DataGridViewTextBoxColumn513, Me.DataGridViewTextBoxColumn514, Me.DataGridViewTextBoxColumn515, Me.DataGridViewTextBoxColumn516, Me.DataGridViewTextBoxColumn517, Me.DataGridViewTextBoxColumn518, Me.DataGridViewTextBoxColumn519, Me.DataGridViewTextBoxColumn520, Me.DataGridViewTextBoxColumn521, Me.DataGridViewTextBoxColumn522})
        Me.TRAC_HELICEDataGridView.DataSource = Me.TRAC_HELICEBindingSource
        Me.TRAC_HELICEDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRAC_HELICEDataGridView.Name = "TRAC_HELICEDataGridView"
        Me.TRAC_HELICEDataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.TRAC_HELICEDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn501
        '
        Me.DataGridViewTextBoxColumn501.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn501.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn501.Name = "DataGridViewTextBoxColumn501"
        '
        'DataGridViewTextBoxColumn502
        '
        Me.DataGridViewTextBoxColumn502.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn502.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn502.Name = "DataGridViewTextBoxColumn502"
        '
        'DataGridViewTextBoxColumn503
        '
        Me.DataGridViewTextBoxColumn503.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn503.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn503.Name = "DataGridViewTextBoxColumn503"
        '
        'DataGridViewTextBoxColumn504
        '
        Me.DataGridViewTextBoxColumn504.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn504.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn504.Name = "DataGridViewTextBoxColumn504"
        '
        'DataGridViewTextBoxColumn505
        '
        Me.DataGridViewTextBoxColumn505.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn505.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn505.Name = "DataGridViewTextBoxColumn505"
        '
        'DataGridViewTextBoxColumn506
        '
        Me.DataGridViewTextBoxColumn506.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn506.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn506.Name = "DataGridViewTextBoxColumn506"
        '
        'DataGridViewTextBoxColumn507
        '
        Me.DataGridViewTextBoxColumn507.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn507.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn507.Name = "DataGridViewTextBoxColumn507"
        '
        'DataGridViewTextBoxColumn508
        '
        Me.DataGridViewTextBoxColumn508.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn508.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn508.Name = "DataGridViewTextBoxColumn508"
        '
        'DataGridViewTextBoxColumn509
        '
        Me.DataGridViewTextBoxColumn509.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn509.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn509.Name = "DataGridViewTextBoxColumn509"
        '
        'DataGridViewTextBoxColumn510
        '
        Me.DataGridViewTextBoxColumn510.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn510.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn510.Name = "DataGridViewTextBoxColumn510"
        '
        'DataGridViewTextBoxColumn511
        '
        Me.DataGridViewTextBoxColumn511.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn511.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn511.Name = "DataGridViewTextBoxColumn511"
        '
        'DataGridViewTextBoxColumn512
        '
        Me.DataGridViewTextBoxColumn512.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn512.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn512.Name = "DataGridViewTextBoxColumn512"
        '
        'DataGridViewTextBoxColumn513
        '
        Me.DataGridViewTextBoxColumn513.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn513.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn513.Name = "DataGridViewTextBoxColumn513"
        '
        'DataGridViewTextBoxColumn514
        '
        Me.DataGridViewTextBoxColumn514.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn514.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn514.Name = "DataGridViewTextBoxColumn514"
        '
        'DataGridViewTextBoxColumn515
        '
        Me.DataGridViewTextBoxColumn515.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn515.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn515.Name = "DataGridViewTextBoxColumn515"
        '
        'DataGridViewTextBoxColumn516
        '
        Me.DataGridViewTextBoxColumn516.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn516.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn516.Name = "DataGridViewTextBoxColumn516"
        '
        'DataGridViewTextBoxColumn517
        '
        Me.DataGridViewTextBoxColumn517.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn517.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn517.Name = "DataGridViewTextBoxColumn517"
        '
        'DataGridViewTextBoxColumn518
        '
        Me.DataGridViewTextBoxColumn518.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn518.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn518.Name = "DataGridViewTextBoxColumn518"
        '
        'DataGridViewTextBoxColumn519
        '
        Me.DataGridViewTextBoxColumn519.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn519.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn519.Name = "DataGridViewTextBoxColumn519"
        '
        'DataGridViewTextBoxColumn520
        '
        Me.DataGridViewTextBoxColumn520.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn520.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn520.Name = "DataGridViewTextBoxColumn520"
        '
        'DataGridViewTextBoxColumn521
        '
        Me.DataGridViewTextBoxColumn521.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn521.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn521.Name = "DataGridViewTextBoxColumn521"
        '
        'DataGridViewTextBoxColumn522
        '
        Me.DataGridViewTextBoxColumn522.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn522.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn522.Name = "DataGridViewTextBoxColumn522"
        '
        'TRAC_HELICEBindingSource
        '
        Me.TRAC_HELICEBindingSource.DataMember = "TRAC_HELICE"
        Me.TRAC_HELICEBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.TRAC_QUADRADADataGridView)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "Estaca Pré Moldada Quadrada"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TRAC_QUADRADADataGridView
        '
        Me.TRAC_QUADRADADataGridView.AllowUserToAddRows = False
        Me.TRAC_QUADRADADataGridView.AutoGenerateColumns = False
        Me.TRAC_QUADRADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRAC_QUADRADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn523, Me.DataGridViewTextBoxColumn524, Me.DataGridViewTextBoxColumn525, Me.DataGridViewTextBoxColumn526, Me.DataGridViewTextBoxColumn527, Me.DataGridViewTextBoxColumn528, Me.DataGridViewTextBoxColumn529, Me.DataGridViewTextBoxColumn530, Me.DataGridViewTextBoxColumn531, Me.DataGridViewTextBoxColumn532, Me.DataGridViewTextBoxColumn533, Me.DataGridViewTextBoxColumn534, Me.DataGridViewTextBoxColumn535, Me.DataGridViewTextBoxColumn536, Me.DataGridViewTextBoxColumn537, Me.DataGridViewTextBoxColumn538, Me.DataGridViewTextBoxColumn539, Me.DataGridViewTextBoxColumn540, Me.DataGridViewTextBoxColumn541, Me.DataGridViewTextBoxColumn542, Me.DataGridViewTextBoxColumn543, Me.DataGridViewTextBoxColumn544})
        Me.TRAC_QUADRADADataGridView.DataSource = Me.TRAC_QUADRADABindingSource
        Me.TRAC_QUADRADADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRAC_QUADRADADataGridView.Name = "TRAC_QUADRADADataGridView"
        Me.TRAC_QUADRADADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.TRAC_QUADRADADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn523
        '
        Me.DataGridViewTextBoxColumn523.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn523.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn523.Name = "DataGridViewTextBoxColumn523"
        '
        'DataGridViewTextBoxColumn524
        '
        Me.DataGridViewTextBoxColumn524.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn524.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn524.Name = "DataGridViewTextBoxColumn524"
        '
        'DataGridViewTextBoxColumn525
        '
        Me.DataGridViewTextBoxColumn525.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn525.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn525.Name = "DataGridViewTextBoxColumn525"
        '
        'DataGridViewTextBoxColumn526
        '
        Me.DataGridViewTextBoxColumn526.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn526.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn526.Name = "DataGridViewTextBoxColumn526"
        '
        'DataGridViewTextBoxColumn527
        '
        Me.DataGridViewTextBoxColumn527.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn527.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn527.Name = "DataGridViewTextBoxColumn527"
        '
        'DataGridViewTextBoxColumn528
        '
        Me.DataGridViewTextBoxColumn528.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn528.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn528.Name = "DataGridViewTextBoxColumn528"
        '
        'DataGridViewTextBoxColumn529
        '
        Me.DataGridViewTextBoxColumn529.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn529.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn529.Name = "DataGridViewTextBoxColumn529"
        '
        'DataGridViewTextBoxColumn530
        '
        Me.DataGridViewTextBoxColumn530.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn530.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn530.Name = "DataGridViewTextBoxColumn530"
        '
        'DataGridViewTextBoxColumn531
        '
        Me.DataGridViewTextBoxColumn531.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn531.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn531.Name = "DataGridViewTextBoxColumn531"
        '
        'DataGridViewTextBoxColumn532
        '
        Me.DataGridViewTextBoxColumn532.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn532.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn532.Name = "DataGridViewTextBoxColumn532"
        '
        'DataGridViewTextBoxColumn533
        '
        Me.DataGridViewTextBoxColumn533.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn533.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn533.Name = "DataGridViewTextBoxColumn533"
        '
        'DataGridViewTextBoxColumn534
        '
        Me.DataGridViewTextBoxColumn534.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn534.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn534.Name = "DataGridViewTextBoxColumn534"
        '
        'DataGridViewTextBoxColumn535
        '
        Me.DataGridViewTextBoxColumn535.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn535.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn535.Name = "DataGridViewTextBoxColumn535"
        '
        'DataGridViewTextBoxColumn536
        '
        Me.DataGridViewTextBoxColumn536.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn536.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn536.Name = "DataGridViewTextBoxColumn536"
        '
        'DataGridViewTextBoxColumn537
        '
        Me.DataGridViewTextBoxColumn537.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn537.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn537.Name = "DataGridViewTextBoxColumn537"
        '
        'DataGridViewTextBoxColumn538
        '
        Me.DataGridViewTextBoxColumn538.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn538.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn538.Name = "DataGridViewTextBoxColumn538"
        '
        'DataGridViewTextBoxColumn539
        '
        Me.DataGridViewTextBoxColumn539.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn539.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn539.Name = "DataGridViewTextBoxColumn539"
        '
        'DataGridViewTextBoxColumn540
        '
        Me.DataGridViewTextBoxColumn540.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn540.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn540.Name = "DataGridViewTextBoxColumn540"
        '
        'DataGridViewTextBoxColumn541
        '
        Me.DataGridViewTextBoxColumn541.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn541.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn541.Name = "DataGridViewTextBoxColumn541"
        '
        'DataGridViewTextBoxColumn542
        '
        Me.DataGridViewTextBoxColumn542.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn542.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn542.Name = "DataGridViewTextBoxColumn542"
        '
        'DataGridViewTextBoxColumn543
        '
        Me.DataGridViewTextBoxColumn543.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn543.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn543.Name = "DataGridViewTextBoxColumn543"
        '
        'DataGridViewTextBoxColumn544
        '
        Me.DataGridViewTextBoxColumn544.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn544.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn544.Name = "DataGridViewTextBoxColumn544"
        '
        'TRAC_QUADRADABindingSource
        '
        Me.TRAC_QUADRADABindingSource.DataMember = "TRAC_QUADRADA"
        Me.TRAC_QUADRADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.TRAC_VAZADADataGridView)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage18.TabIndex = 3
        Me.TabPage18.Text = "Estaca Pré Moldada Vazada"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TRAC_VAZADADataGridView
        '
        Me.TRAC_VAZADADataGridView.AllowUserToAddRows = False
        Me.TRAC_VAZADADataGridView.AutoGenerateColumns = False
        Me.TRAC_VAZADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRAC_VAZADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn545, Me.DataGridViewTextBoxColumn546, Me.DataGridViewTextBoxColumn547, Me.DataGridViewTextBoxColumn548, Me.DataGridViewTextBoxColumn549, Me.DataGridViewTextBoxColumn550, Me.DataGridViewTextBoxColumn551, Me.DataGridViewTextBoxColumn552, Me.DataGridViewTextBoxColumn553, Me.DataGridViewTextBoxColumn554, Me.DataGridViewTextBoxColumn555, Me.DataGridViewTextBoxColumn556, Me.DataGridViewTextBoxColumn557, Me.DataGridViewTextBoxColumn558, Me.DataGridViewTextBoxColumn559, Me.DataGridViewTextBoxColumn560, Me.DataGridViewTextBoxColumn561, Me.DataGridViewTextBoxColumn562, Me.DataGridViewTextBoxColumn563, Me.DataGridViewTextBoxColumn564, Me.DataGridViewTextBoxColumn565, Me.DataGridViewTextBoxColumn566})
        Me.TRAC_VAZADADataGridView.DataSource = Me.TRAC_VAZADABindingSource
        Me.TRAC_VAZADADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRAC_VAZADADataGridView.Name = "TRAC_VAZADADataGridView"
        Me.TRAC_VAZADADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.TRAC_VAZADADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn545
        '
        Me.DataGridViewTextBoxColumn545.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn545.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn545.Name = "DataGridViewTextBoxColumn545"
        '
        'DataGridViewTextBoxColumn546
        '
        Me.DataGridViewTextBoxColumn546.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn546.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn546.Name = "DataGridViewTextBoxColumn546"
        '
        'DataGridViewTextBoxColumn547
        '
        Me.DataGridViewTextBoxColumn547.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn547.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn547.Name = "DataGridViewTextBoxColumn547"
        '
        'DataGridViewTextBoxColumn548
        '
        Me.DataGridViewTextBoxColumn548.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn548.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn548.Name = "DataGridViewTextBoxColumn548"
        '
        'DataGridViewTextBoxColumn549
        '
        Me.DataGridViewTextBoxColumn549.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn549.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn549.Name = "DataGridViewTextBoxColumn549"
        '
        'DataGridViewTextBoxColumn550
        '
        Me.DataGridViewTextBoxColumn550.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn550.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn550.Name = "DataGridViewTextBoxColumn550"
        '
        'DataGridViewTextBoxColumn551
        '
        Me.DataGridViewTextBoxColumn551.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn551.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn551.Name = "DataGridViewTextBoxColumn551"
        '
        'DataGridViewTextBoxColumn552
        '
        Me.DataGridViewTextBoxColumn552.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn552.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn552.Name = "DataGridViewTextBoxColumn552"
        '
        'DataGridViewTextBoxColumn553
        '
        Me.DataGridViewTextBoxColumn553.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn553.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn553.Name = "DataGridViewTextBoxColumn553"
        '
        'DataGridViewTextBoxColumn554
        '
        Me.DataGridViewTextBoxColumn554.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn554.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn554.Name = "DataGridViewTextBoxColumn554"
        '
        'DataGridViewTextBoxColumn555
        '
        Me.DataGridViewTextBoxColumn555.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn555.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn555.Name = "DataGridViewTextBoxColumn555"
        '
        'DataGridViewTextBoxColumn556
        '
        Me.DataGridViewTextBoxColumn556.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn556.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn556.Name = "DataGridViewTextBoxColumn556"
        '
        'DataGridViewTextBoxColumn557
        '
        Me.DataGridViewTextBoxColumn557.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn557.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn557.Name = "DataGridViewTextBoxColumn557"
        '
        'DataGridViewTextBoxColumn558
        '
        Me.DataGridViewTextBoxColumn558.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn558.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn558.Name = "DataGridViewTextBoxColumn558"
        '
        'DataGridViewTextBoxColumn559
        '
        Me.DataGridViewTextBoxColumn559.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn559.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn559.Name = "DataGridViewTextBoxColumn559"
        '
        'DataGridViewTextBoxColumn560
        '
        Me.DataGridViewTextBoxColumn560.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn560.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn560.Name = "DataGridViewTextBoxColumn560"
        '
        'DataGridViewTextBoxColumn561
        '
        Me.DataGridViewTextBoxColumn561.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn561.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn561.Name = "DataGridViewTextBoxColumn561"
        '
        'DataGridViewTextBoxColumn562
        '
        Me.DataGridViewTextBoxColumn562.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn562.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn562.Name = "DataGridViewTextBoxColumn562"
        '
        'DataGridViewTextBoxColumn563
        '
        Me.DataGridViewTextBoxColumn563.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn563.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn563.Name = "DataGridViewTextBoxColumn563"
        '
        'DataGridViewTextBoxColumn564
        '
        Me.DataGridViewTextBoxColumn564.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn564.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn564.Name = "DataGridViewTextBoxColumn564"
        '
        'DataGridViewTextBoxColumn565
        '
        Me.DataGridViewTextBoxColumn565.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn565.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn565.Name = "DataGridViewTextBoxColumn565"
        '
        'DataGridViewTextBoxColumn566
        '
        Me.DataGridViewTextBoxColumn566.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn566.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn566.Name = "DataGridViewTextBoxColumn566"
        '
        'TRAC_VAZADABindingSource
        '
        Me.TRAC_VAZADABindingSource.DataMember = "TRAC_VAZADA"
        Me.TRAC_VAZADABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.Controls.Add(Me.TRAC_RAIZDataGridView)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage19.TabIndex = 7
        Me.TabPage19.Text = "Estaca Raiz"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TRAC_RAIZDataGridView
        '
        Me.TRAC_RAIZDataGridView.AllowUserToAddRows = False
        Me.TRAC_RAIZDataGridView.AutoGenerateColumns = False
        Me.TRAC_RAIZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRAC_RAIZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn567, Me.DataGridViewTextBoxColumn568, Me.DataGridViewTextBoxColumn569, Me.DataGridViewTextBoxColumn570, Me.DataGridViewTextBoxColumn571, Me.DataGridViewTextBoxColumn572, Me.DataGridViewTextBoxColumn573, Me.DataGridViewTextBoxColumn574, Me.DataGridViewTextBoxColumn575, Me.DataGridViewTextBoxColumn576, Me.DataGridViewTextBoxColumn577, Me.DataGridViewTextBoxColumn578, Me.DataGridViewTextBoxColumn579, Me.DataGridViewTextBoxColumn580, Me.DataGridViewTextBoxColumn581, Me.DataGridViewTextBoxColumn582, Me.DataGridViewTextBoxColumn583, Me.DataGridViewTextBoxColumn584, Me.DataGridViewTextBoxColumn585, Me.DataGridViewTextBoxColumn586, Me.DataGridViewTextBoxColumn587, Me.DataGridViewTextBoxColumn588})
        Me.TRAC_RAIZDataGridView.DataSource = Me.TRAC_RAIZBindingSource
        Me.TRAC_RAIZDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRAC_RAIZDataGridView.Name = "TRAC_RAIZDataGridView"
        Me.TRAC_RAIZDataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.TRAC_RAIZDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn567
        '
        Me.DataGridViewTextBoxColumn567.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn567.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn567.Name = "DataGridViewTextBoxColumn567"
        '
        'DataGridViewTextBoxColumn568
        '
        Me.DataGridViewTextBoxColumn568.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn568.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn568.Name = "DataGridViewTextBoxColumn568"
        '
        'DataGridViewTextBoxColumn569
        '
        Me.DataGridViewTextBoxColumn569.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn569.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn569.Name = "DataGridViewTextBoxColumn569"
        '
        'DataGridViewTextBoxColumn570
        '
        Me.DataGridViewTextBoxColumn570.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn570.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn570.Name = "DataGridViewTextBoxColumn570"
        '
        'DataGridViewTextBoxColumn571
        '
        Me.DataGridViewTextBoxColumn571.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn571.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn571.Name = "DataGridViewTextBoxColumn571"
        '
        'DataGridViewTextBoxColumn572
        '
        Me.DataGridViewTextBoxColumn572.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn572.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn572.Name = "DataGridViewTextBoxColumn572"
        '
        'DataGridViewTextBoxColumn573
        '
        Me.DataGridViewTextBoxColumn573.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn573.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn573.Name = "DataGridViewTextBoxColumn573"
        '
        'DataGridViewTextBoxColumn574
        '
        Me.DataGridViewTextBoxColumn574.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn574.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn574.Name = "DataGridViewTextBoxColumn574"
        '
        'DataGridViewTextBoxColumn575
        '
        Me.DataGridViewTextBoxColumn575.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn575.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn575.Name = "DataGridViewTextBoxColumn575"
        '
        'DataGridViewTextBoxColumn576
        '
        Me.DataGridViewTextBoxColumn576.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn576.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn576.Name = "DataGridViewTextBoxColumn576"
        '
        'DataGridViewTextBoxColumn577
        '
        Me.DataGridViewTextBoxColumn577.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn577.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn577.Name = "DataGridViewTextBoxColumn577"
        '
        'DataGridViewTextBoxColumn578
        '
        Me.DataGridViewTextBoxColumn578.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn578.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn578.Name = "DataGridViewTextBoxColumn578"
        '
        'DataGridViewTextBoxColumn579
        '
        Me.DataGridViewTextBoxColumn579.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn579.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn579.Name = "DataGridViewTextBoxColumn579"
        '
        'DataGridViewTextBoxColumn580
        '
        Me.DataGridViewTextBoxColumn580.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn580.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn580.Name = "DataGridViewTextBoxColumn580"
        '
        'DataGridViewTextBoxColumn581
        '
        Me.DataGridViewTextBoxColumn581.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn581.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn581.Name = "DataGridViewTextBoxColumn581"
        '
        'DataGridViewTextBoxColumn582
        '
        Me.DataGridViewTextBoxColumn582.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn582.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn582.Name = "DataGridViewTextBoxColumn582"
        '
        'DataGridViewTextBoxColumn583
        '
        Me.DataGridViewTextBoxColumn583.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn583.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn583.Name = "DataGridViewTextBoxColumn583"
        '
        'DataGridViewTextBoxColumn584
        '
        Me.DataGridViewTextBoxColumn584.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn584.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn584.Name = "DataGridViewTextBoxColumn584"
        '
        'DataGridViewTextBoxColumn585
        '
        Me.DataGridViewTextBoxColumn585.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn585.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn585.Name = "DataGridViewTextBoxColumn585"
        '
        'DataGridViewTextBoxColumn586
        '
        Me.DataGridViewTextBoxColumn586.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn586.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn586.Name = "DataGridViewTextBoxColumn586"
        '
        'DataGridViewTextBoxColumn587
        '
        Me.DataGridViewTextBoxColumn587.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn587.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn587.Name = "DataGridViewTextBoxColumn587"
        '
        'DataGridViewTextBoxColumn588
        '
        Me.DataGridViewTextBoxColumn588.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn588.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn588.Name = "DataGridViewTextBoxColumn588"
        '
        'TRAC_RAIZBindingSource
        '
        Me.TRAC_RAIZBindingSource.DataMember = "TRAC_RAIZ"
        Me.TRAC_RAIZBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.TRAC_LAMADataGridView)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage20.TabIndex = 5
        Me.TabPage20.Text = "Estaca Escavada com Lama"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TRAC_LAMADataGridView
        '
        Me.TRAC_LAMADataGridView.AllowUserToAddRows = False
        Me.TRAC_LAMADataGridView.AutoGenerateColumns = False
        Me.TRAC_LAMADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRAC_LAMADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn589, Me.DataGridViewTextBoxColumn590, Me.DataGridViewTextBoxColumn591, Me.DataGridViewTextBoxColumn592, Me.DataGridViewTextBoxColumn593, Me.DataGridViewTextBoxColumn594, Me.DataGridViewTextBoxColumn595, Me.DataGridViewTextBoxColumn596, Me.DataGridViewTextBoxColumn597, Me.DataGridViewTextBoxColumn598, Me.DataGridViewTextBoxColumn599, Me.DataGridViewTextBoxColumn600, Me.DataGridViewTextBoxColumn601, Me.DataGridViewTextBoxColumn602, Me.DataGridViewTextBoxColumn603, Me.DataGridViewTextBoxColumn604, Me.DataGridViewTextBoxColumn605, Me.DataGridViewTextBoxColumn606, Me.DataGridViewTextBoxColumn607, Me.DataGridViewTextBoxColumn608, Me.DataGridViewTextBoxColumn609, Me.DataGridViewTextBoxColumn610})
        Me.TRAC_LAMADataGridView.DataSource = Me.TRAC_LAMABindingSource
        Me.TRAC_LAMADataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRAC_LAMADataGridView.Name = "TRAC_LAMADataGridView"
        Me.TRAC_LAMADataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.TRAC_LAMADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn589
        '
        Me.DataGridViewTextBoxColumn589.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn589.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn589.Name = "DataGridViewTextBoxColumn589"
        '
        'DataGridViewTextBoxColumn590
        '
        Me.DataGridViewTextBoxColumn590.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn590.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn590.Name = "DataGridViewTextBoxColumn590"
        '
        'DataGridViewTextBoxColumn591
        '
        Me.DataGridViewTextBoxColumn591.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn591.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn591.Name = "DataGridViewTextBoxColumn591"
        '
        'DataGridViewTextBoxColumn592
        '
        Me.DataGridViewTextBoxColumn592.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn592.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn592.Name = "DataGridViewTextBoxColumn592"
        '
        'DataGridViewTextBoxColumn593
        '
        Me.DataGridViewTextBoxColumn593.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn593.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn593.Name = "DataGridViewTextBoxColumn593"
        '
        'DataGridViewTextBoxColumn594
        '
        Me.DataGridViewTextBoxColumn594.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn594.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn594.Name = "DataGridViewTextBoxColumn594"
        '
        'DataGridViewTextBoxColumn595
        '
        Me.DataGridViewTextBoxColumn595.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn595.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn595.Name = "DataGridViewTextBoxColumn595"
        '
        'DataGridViewTextBoxColumn596
        '
        Me.DataGridViewTextBoxColumn596.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn596.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn596.Name = "DataGridViewTextBoxColumn596"
        '
        'DataGridViewTextBoxColumn597
        '
        Me.DataGridViewTextBoxColumn597.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn597.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn597.Name = "DataGridViewTextBoxColumn597"
        '
        'DataGridViewTextBoxColumn598
        '
        Me.DataGridViewTextBoxColumn598.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn598.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn598.Name = "DataGridViewTextBoxColumn598"
        '
        'DataGridViewTextBoxColumn599
        '
        Me.DataGridViewTextBoxColumn599.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn599.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn599.Name = "DataGridViewTextBoxColumn599"
        '
        'DataGridViewTextBoxColumn600
        '
        Me.DataGridViewTextBoxColumn600.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn600.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn600.Name = "DataGridViewTextBoxColumn600"
        '
        'DataGridViewTextBoxColumn601
        '
        Me.DataGridViewTextBoxColumn601.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn601.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn601.Name = "DataGridViewTextBoxColumn601"
        '
        'DataGridViewTextBoxColumn602
        '
        Me.DataGridViewTextBoxColumn602.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn602.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn602.Name = "DataGridViewTextBoxColumn602"
        '
        'DataGridViewTextBoxColumn603
        '
        Me.DataGridViewTextBoxColumn603.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn603.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn603.Name = "DataGridViewTextBoxColumn603"
        '
        'DataGridViewTextBoxColumn604
        '
        Me.DataGridViewTextBoxColumn604.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn604.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn604.Name = "DataGridViewTextBoxColumn604"
        '
        'DataGridViewTextBoxColumn605
        '
        Me.DataGridViewTextBoxColumn605.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn605.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn605.Name = "DataGridViewTextBoxColumn605"
        '
        'DataGridViewTextBoxColumn606
        '
        Me.DataGridViewTextBoxColumn606.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn606.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn606.Name = "DataGridViewTextBoxColumn606"
        '
        'DataGridViewTextBoxColumn607
        '
        Me.DataGridViewTextBoxColumn607.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn607.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn607.Name = "DataGridViewTextBoxColumn607"
        '
        'DataGridViewTextBoxColumn608
        '
        Me.DataGridViewTextBoxColumn608.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn608.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn608.Name = "DataGridViewTextBoxColumn608"
        '
        'DataGridViewTextBoxColumn609
        '
        Me.DataGridViewTextBoxColumn609.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn609.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn609.Name = "DataGridViewTextBoxColumn609"
        '
        'DataGridViewTextBoxColumn610
        '
        Me.DataGridViewTextBoxColumn610.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn610.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn610.Name = "DataGridViewTextBoxColumn610"
        '
        'TRAC_LAMABindingSource
        '
        Me.TRAC_LAMABindingSource.DataMember = "TRAC_LAMA"
        Me.TRAC_LAMABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.TRAC_MICRODataGridView)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(1310, 593)
        Me.TabPage21.TabIndex = 6
        Me.TabPage21.Text = "Microestaca"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TRAC_MICRODataGridView
        '
        Me.TRAC_MICRODataGridView.AllowUserToAddRows = False
        Me.TRAC_MICRODataGridView.AutoGenerateColumns = False
        Me.TRAC_MICRODataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRAC_MICRODataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn611, Me.DataGridViewTextBoxColumn612, Me.DataGridViewTextBoxColumn613, Me.DataGridViewTextBoxColumn614, Me.DataGridViewTextBoxColumn615, Me.DataGridViewTextBoxColumn616, Me.DataGridViewTextBoxColumn617, Me.DataGridViewTextBoxColumn618, Me.DataGridViewTextBoxColumn619, Me.DataGridViewTextBoxColumn620, Me.DataGridViewTextBoxColumn621, Me.DataGridViewTextBoxColumn622, Me.DataGridViewTextBoxColumn623, Me.DataGridViewTextBoxColumn624, Me.DataGridViewTextBoxColumn625, Me.DataGridViewTextBoxColumn626, Me.DataGridViewTextBoxColumn627, Me.DataGridViewTextBoxColumn628, Me.DataGridViewTextBoxColumn629, Me.DataGridViewTextBoxColumn630, Me.DataGridViewTextBoxColumn631, Me.DataGridViewTextBoxColumn632})
        Me.TRAC_MICRODataGridView.DataSource = Me.TRAC_MICROBindingSource
        Me.TRAC_MICRODataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TRAC_MICRODataGridView.Name = "TRAC_MICRODataGridView"
        Me.TRAC_MICRODataGridView.Size = New System.Drawing.Size(1200, 570)
        Me.TRAC_MICRODataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn611
        '
        Me.DataGridViewTextBoxColumn611.DataPropertyName = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn611.HeaderText = "PROFUNDIDADE"
        Me.DataGridViewTextBoxColumn611.Name = "DataGridViewTextBoxColumn611"
        '
        'DataGridViewTextBoxColumn612
        '
        Me.DataGridViewTextBoxColumn612.DataPropertyName = "FURO"
        Me.DataGridViewTextBoxColumn612.HeaderText = "FURO"
        Me.DataGridViewTextBoxColumn612.Name = "DataGridViewTextBoxColumn612"
        '
        'DataGridViewTextBoxColumn613
        '
        Me.DataGridViewTextBoxColumn613.DataPropertyName = "DataColumn1"
        Me.DataGridViewTextBoxColumn613.HeaderText = "DataColumn1"
        Me.DataGridViewTextBoxColumn613.Name = "DataGridViewTextBoxColumn613"
        '
        'DataGridViewTextBoxColumn614
        '
        Me.DataGridViewTextBoxColumn614.DataPropertyName = "DataColumn2"
        Me.DataGridViewTextBoxColumn614.HeaderText = "DataColumn2"
        Me.DataGridViewTextBoxColumn614.Name = "DataGridViewTextBoxColumn614"
        '
        'DataGridViewTextBoxColumn615
        '
        Me.DataGridViewTextBoxColumn615.DataPropertyName = "DataColumn3"
        Me.DataGridViewTextBoxColumn615.HeaderText = "DataColumn3"
        Me.DataGridViewTextBoxColumn615.Name = "DataGridViewTextBoxColumn615"
        '
        'DataGridViewTextBoxColumn616
        '
        Me.DataGridViewTextBoxColumn616.DataPropertyName = "DataColumn4"
        Me.DataGridViewTextBoxColumn616.HeaderText = "DataColumn4"
        Me.DataGridViewTextBoxColumn616.Name = "DataGridViewTextBoxColumn616"
        '
        'DataGridViewTextBoxColumn617
        '
        Me.DataGridViewTextBoxColumn617.DataPropertyName = "DataColumn5"
        Me.DataGridViewTextBoxColumn617.HeaderText = "DataColumn5"
        Me.DataGridViewTextBoxColumn617.Name = "DataGridViewTextBoxColumn617"
        '
        'DataGridViewTextBoxColumn618
        '
        Me.DataGridViewTextBoxColumn618.DataPropertyName = "DataColumn6"
        Me.DataGridViewTextBoxColumn618.HeaderText = "DataColumn6"
        Me.DataGridViewTextBoxColumn618.Name = "DataGridViewTextBoxColumn618"
        '
        'DataGridViewTextBoxColumn619
        '
        Me.DataGridViewTextBoxColumn619.DataPropertyName = "DataColumn7"
        Me.DataGridViewTextBoxColumn619.HeaderText = "DataColumn7"
        Me.DataGridViewTextBoxColumn619.Name = "DataGridViewTextBoxColumn619"
        '
        'DataGridViewTextBoxColumn620
        '
        Me.DataGridViewTextBoxColumn620.DataPropertyName = "DataColumn8"
        Me.DataGridViewTextBoxColumn620.HeaderText = "DataColumn8"
        Me.DataGridViewTextBoxColumn620.Name = "DataGridViewTextBoxColumn620"
        '
        'DataGridViewTextBoxColumn621
        '
        Me.DataGridViewTextBoxColumn621.DataPropertyName = "DataColumn9"
        Me.DataGridViewTextBoxColumn621.HeaderText = "DataColumn9"
        Me.DataGridViewTextBoxColumn621.Name = "DataGridViewTextBoxColumn621"
        '
        'DataGridViewTextBoxColumn622
        '
        Me.DataGridViewTextBoxColumn622.DataPropertyName = "DataColumn10"
        Me.DataGridViewTextBoxColumn622.HeaderText = "DataColumn10"
        Me.DataGridViewTextBoxColumn622.Name = "DataGridViewTextBoxColumn622"
        '
        'DataGridViewTextBoxColumn623
        '
        Me.DataGridViewTextBoxColumn623.DataPropertyName = "DataColumn11"
        Me.DataGridViewTextBoxColumn623.HeaderText = "DataColumn11"
        Me.DataGridViewTextBoxColumn623.Name = "DataGridViewTextBoxColumn623"
        '
        'DataGridViewTextBoxColumn624
        '
        Me.DataGridViewTextBoxColumn624.DataPropertyName = "DataColumn12"
        Me.DataGridViewTextBoxColumn624.HeaderText = "DataColumn12"
        Me.DataGridViewTextBoxColumn624.Name = "DataGridViewTextBoxColumn624"
        '
        'DataGridViewTextBoxColumn625
        '
        Me.DataGridViewTextBoxColumn625.DataPropertyName = "DataColumn13"
        Me.DataGridViewTextBoxColumn625.HeaderText = "DataColumn13"
        Me.DataGridViewTextBoxColumn625.Name = "DataGridViewTextBoxColumn625"
        '
        'DataGridViewTextBoxColumn626
        '
        Me.DataGridViewTextBoxColumn626.DataPropertyName = "DataColumn14"
        Me.DataGridViewTextBoxColumn626.HeaderText = "DataColumn14"
        Me.DataGridViewTextBoxColumn626.Name = "DataGridViewTextBoxColumn626"
        '
        'DataGridViewTextBoxColumn627
        '
        Me.DataGridViewTextBoxColumn627.DataPropertyName = "DataColumn15"
        Me.DataGridViewTextBoxColumn627.HeaderText = "DataColumn15"
        Me.DataGridViewTextBoxColumn627.Name = "DataGridViewTextBoxColumn627"
        '
        'DataGridViewTextBoxColumn628
        '
        Me.DataGridViewTextBoxColumn628.DataPropertyName = "DataColumn16"
        Me.DataGridViewTextBoxColumn628.HeaderText = "DataColumn16"
        Me.DataGridViewTextBoxColumn628.Name = "DataGridViewTextBoxColumn628"
        '
        'DataGridViewTextBoxColumn629
        '
        Me.DataGridViewTextBoxColumn629.DataPropertyName = "DataColumn17"
        Me.DataGridViewTextBoxColumn629.HeaderText = "DataColumn17"
        Me.DataGridViewTextBoxColumn629.Name = "DataGridViewTextBoxColumn629"
        '
        'DataGridViewTextBoxColumn630
        '
        Me.DataGridViewTextBoxColumn630.DataPropertyName = "DataColumn18"
        Me.DataGridViewTextBoxColumn630.HeaderText = "DataColumn18"
        Me.DataGridViewTextBoxColumn630.Name = "DataGridViewTextBoxColumn630"
        '
        'DataGridViewTextBoxColumn631
        '
        Me.DataGridViewTextBoxColumn631.DataPropertyName = "DataColumn19"
        Me.DataGridViewTextBoxColumn631.HeaderText = "DataColumn19"
        Me.DataGridViewTextBoxColumn631.Name = "DataGridViewTextBoxColumn631"
        '
        'DataGridViewTextBoxColumn632
        '
        Me.DataGridViewTextBoxColumn632.DataPropertyName = "DataColumn20"
        Me.DataGridViewTextBoxColumn632.HeaderText = "DataColumn20"
        Me.DataGridViewTextBoxColumn632.Name = "DataGridViewTextBoxColumn632"
        '
        'TRAC_MICROBindingSource
        '
        Me.TRAC_MICROBindingSource.DataMember = "TRAC_MICRO"
        Me.TRAC_MICROBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.SobreToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1354, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArquivoToolStripMenuItem
        '
        Me.ArquivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovoToolStripMenuItem, Me.AbrirToolStripMenuItem, Me.SalvarToolStripMenuItem, Me.SalvarComoToolStripMenuItem, Me.ResumoToolStripMenuItem, Me.ResultadosToolStripMenuItem, Me.SairToolStripMenuItem1})
        Me.ArquivoToolStripMenuItem.Name = "ArquivoToolStripMenuItem"
        Me.ArquivoToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ArquivoToolStripMenuItem.Text = "Arquivo"
        '
        'NovoToolStripMenuItem
        '
        Me.NovoToolStripMenuItem.Name = "NovoToolStripMenuItem"
        Me.NovoToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.NovoToolStripMenuItem.Text = "Novo"
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AbrirToolStripMenuItem.Text = "Abrir"
        '
        'SalvarToolStripMenuItem
        '
        Me.SalvarToolStripMenuItem.Name = "SalvarToolStripMenuItem"
        Me.SalvarToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SalvarToolStripMenuItem.Text = "Salvar"
        '
        'SalvarComoToolStripMenuItem
        '
        Me.SalvarComoToolStripMenuItem.Name = "SalvarComoToolStripMenuItem"
        Me.SalvarComoToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SalvarComoToolStripMenuItem.Text = "Salvar como...."
        '
        'ResumoToolStripMenuItem
        '
        Me.ResumoToolStripMenuItem.Name = "ResumoToolStripMenuItem"
        Me.ResumoToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ResumoToolStripMenuItem.Text = "Gerar PDF de Resumo de Estacas"
        '
        'ResultadosToolStripMenuItem
        '
        Me.ResultadosToolStripMenuItem.Name = "ResultadosToolStripMenuItem"
        Me.ResultadosToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ResultadosToolStripMenuItem.Text = "Gerar PDF de Resultados"
        '
        'SairToolStripMenuItem1
        '
        Me.SairToolStripMenuItem1.Name = "SairToolStripMenuItem1"
        Me.SairToolStripMenuItem1.Size = New System.Drawing.Size(245, 22)
        Me.SairToolStripMenuItem1.Text = "Sair"
        '
        'SobreToolStripMenuItem
        '
        Me.SobreToolStripMenuItem.Name = "SobreToolStripMenuItem"
        Me.SobreToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.SobreToolStripMenuItem.Text = "Sobre"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'ROTULODataGridViewTextBoxColumn
        '
        Me.ROTULODataGridViewTextBoxColumn.DataPropertyName = "ROTULO"
        Me.ROTULODataGridViewTextBoxColumn.HeaderText = "ROTULO"
        Me.ROTULODataGridViewTextBoxColumn.Name = "ROTULODataGridViewTextBoxColumn"
        '
        'GAMADataGridViewTextBoxColumn
        '
        Me.GAMADataGridViewTextBoxColumn.DataPropertyName = "GAMA"
        Me.GAMADataGridViewTextBoxColumn.HeaderText = "GAMA"
        Me.GAMADataGridViewTextBoxColumn.Name = "GAMADataGridViewTextBoxColumn"
        '
        'FCKDataGridViewTextBoxColumn
        '
        Me.FCKDataGridViewTextBoxColumn.DataPropertyName = "FCK"
        Me.FCKDataGridViewTextBoxColumn.HeaderText = "FCK"
        Me.FCKDataGridViewTextBoxColumn.Name = "FCKDataGridViewTextBoxColumn"
        '
        'GAMAAÇODataGridViewTextBoxColumn
        '
        Me.GAMAAÇODataGridViewTextBoxColumn.DataPropertyName = "GAMA AÇO"
        Me.GAMAAÇODataGridViewTextBoxColumn.HeaderText = "GAMA AÇO"
        Me.GAMAAÇODataGridViewTextBoxColumn.Name = "GAMAAÇODataGridViewTextBoxColumn"
        '
        'AREADEAÇODataGridViewTextBoxColumn
        '
        Me.AREADEAÇODataGridViewTextBoxColumn.DataPropertyName = "AREA DE AÇO"
        Me.AREADEAÇODataGridViewTextBoxColumn.HeaderText = "AREA DE AÇO"
        Me.AREADEAÇODataGridViewTextBoxColumn.Name = "AREADEAÇODataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn234
        '
        Me.DataGridViewTextBoxColumn234.DataPropertyName = "ROTULO"
        DataGridViewCellStyle407.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn234.DefaultCellStyle = DataGridViewCellStyle407
        Me.DataGridViewTextBoxColumn234.HeaderText = "Rótulo"
        Me.DataGridViewTextBoxColumn234.Name = "DataGridViewTextBoxColumn234"
        Me.DataGridViewTextBoxColumn234.Width = 180
        '
        'BLOCO_1BindingSource1
        '
        Me.BLOCO_1BindingSource1.DataSource = Me.BANCO_DE_DADOS
        Me.BLOCO_1BindingSource1.Position = 0
        '
        'BLOCO_1BindingSource
        '
        Me.BLOCO_1BindingSource.DataSource = Me.BANCO_DE_DADOS
        Me.BLOCO_1BindingSource.Position = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1089, 273)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "H"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(938, 87)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 19
        Me.Label38.Text = "L"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(1014, 20)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(14, 13)
        Me.Label78.TabIndex = 17
        Me.Label78.Text = "C"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(844, 20)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(128, 13)
        Me.Label81.TabIndex = 16
        Me.Label81.Text = "Representação do Bloco:"
        '
        'PictureBox26
        '
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox26.TabIndex = 15
        Me.PictureBox26.TabStop = False
        '
        'FormPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.TAB_GERAL)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPrincipal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALFES - Cálculo de Fundações em Estacas por ZalsaVan"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_3_T_2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_3_T_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BANCO_DE_DADOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_4DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_def_blocos.ResumeLayout(False)
        Me.TabControl8.ResumeLayout(False)
        Me.BL_1_EST.ResumeLayout(False)
        Me.BL_1_EST.PerformLayout()
        CType(Me.BLOCO_1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_1BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_2_EST.ResumeLayout(False)
        Me.BL_2_EST.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_3_EST_1.ResumeLayout(False)
        Me.BL_3_EST_1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_3_T_1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_3_T_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_3_EST_2.ResumeLayout(False)
        Me.BL_3_EST_2.PerformLayout()
        Me.BL_4_EST.ResumeLayout(False)
        Me.BL_4_EST.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_5_EST_1.ResumeLayout(False)
        Me.BL_5_EST_1.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_5_T_1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_5_T_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_5_EST_2.ResumeLayout(False)
        Me.BL_5_EST_2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_5_T_2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_5_T_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_6_EST.ResumeLayout(False)
        Me.BL_6_EST.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_6DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_7_EST.ResumeLayout(False)
        Me.BL_7_EST.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_7DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BL_8_EST.ResumeLayout(False)
        Me.BL_8_EST.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLOCO_8DataGridView, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
