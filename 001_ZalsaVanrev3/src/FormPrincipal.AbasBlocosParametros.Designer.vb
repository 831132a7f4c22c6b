Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrincipal))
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label26 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label27 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(25, 29)
        Label3.Name = "CLIENTELabel"
        Label3.Size = New System.Drawing.Size(42, 13)
        Label3.TabIndex = 0
        Label3.Text = "Cliente:"
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(25, 66)
        Label4.Name = "RUALabel"
        Label4.Size = New System.Drawing.Size(30, 13)
        Label4.TabIndex = 2
        Label4.Text = "Rua:"
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(25, 141)
        Label26.Name = "DATALabel"
        Label26.Size = New System.Drawing.Size(33, 13)
        Label26.TabIndex = 6
        Label26.Text = "Data:"
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(25, 102)
        Label27.Name = "CIDADELabel"
        Label27.Size = New System.Drawing.Size(43, 13)
        Label27.TabIndex = 8
        Label27.Text = "Cidade:"
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(595, 66)
        Label2.Name = "NºLabel"
        Label2.Size = New System.Drawing.Size(22, 13)
        Label2.TabIndex = 10
        Label2.Text = "Nº:"
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(410, 102)
        Label6.Name = "ESTADOLabel"
        Label6.Size = New System.Drawing.Size(43, 13)
        Label6.TabIndex = 12
        Label6.Text = "Estado:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(991, 165)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(14, 13)
        Label25.TabIndex = 19
        Label25.Text = "E"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(908, 116)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(13, 13)
        Label18.TabIndex = 17
        Label18.Text = "L"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(1057, 165)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(14, 13)
        Label19.TabIndex = 16
        Label19.Text = "E"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(977, 67)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(14, 13)
        Label23.TabIndex = 12
        Label23.Text = "C"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(845, 25)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(128, 13)
        Label24.TabIndex = 11
        Label24.Text = "Representação do Bloco:"
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'Btn_Bl3_t2
        '
        Me.Btn_Bl3_t2.Location = New System.Drawing.Point(585, 345)
        Me.Btn_Bl3_t2.Name = "Btn_Bl3_t2"
        Me.Btn_Bl3_t2.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Bl3_t2.TabIndex = 2
        Me.Btn_Bl3_t2.Text = "Adicionar Linha"
        Me.Btn_Bl3_t2.UseVisualStyleBackColor = True
        '
        'BLOCO_3_T_2DataGridView
        '
        Me.BLOCO_3_T_2DataGridView.AllowUserToAddRows = False
        Me.BLOCO_3_T_2DataGridView.AutoGenerateColumns = False
        Me.BLOCO_3_T_2DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BLOCO_3_T_2DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_3_T_2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_3_T_2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn72})
        Me.BLOCO_3_T_2DataGridView.DataSource = Me.BLOCO_3_T_2BindingSource
        Me.BLOCO_3_T_2DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_3_T_2DataGridView.Name = "BLOCO_3_T_2DataGridView"
        Me.BLOCO_3_T_2DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_3_T_2DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "NOME"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn67.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn67.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "E"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn68.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn68.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn68.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn69.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn69.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn69.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "LARGURA"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn73.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn73.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "ALTURA"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn72.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn72.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'BLOCO_3_T_2BindingSource
        '
        Me.BLOCO_3_T_2BindingSource.DataMember = "BLOCO_3_T_2"
        Me.BLOCO_3_T_2BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BANCO_DE_DADOS
        '
        Me.BANCO_DE_DADOS.DataSetName = "BANCO_DE_DADOS"
        Me.BANCO_DE_DADOS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BLOCO_4DataGridView
        '
        Me.BLOCO_4DataGridView.AllowUserToAddRows = False
        Me.BLOCO_4DataGridView.AutoGenerateColumns = False
        Me.BLOCO_4DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BLOCO_4DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_4DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_4DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn79})
        Me.BLOCO_4DataGridView.DataSource = Me.BLOCO_4BindingSource
        Me.BLOCO_4DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_4DataGridView.Name = "BLOCO_4DataGridView"
        Me.BLOCO_4DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_4DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "NOME"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn74.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "E"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn75.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "LARGURA"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn78.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn80.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "ALTURA"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn79.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'BLOCO_4BindingSource
        '
        Me.BLOCO_4BindingSource.DataMember = "BLOCO_4"
        Me.BLOCO_4BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'tab_def_blocos
        '
        Me.tab_def_blocos.Controls.Add(Me.TabControl8)
        Me.tab_def_blocos.Location = New System.Drawing.Point(4, 22)
        Me.tab_def_blocos.Name = "tab_def_blocos"
        Me.tab_def_blocos.Size = New System.Drawing.Size(1346, 683)
        Me.tab_def_blocos.TabIndex = 4
        Me.tab_def_blocos.Text = "Definições do Blocos"
        Me.tab_def_blocos.UseVisualStyleBackColor = True
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.BL_1_EST)
        Me.TabControl8.Controls.Add(Me.BL_2_EST)
        Me.TabControl8.Controls.Add(Me.BL_3_EST_1)
        Me.TabControl8.Controls.Add(Me.BL_3_EST_2)
        Me.TabControl8.Controls.Add(Me.BL_4_EST)
        Me.TabControl8.Controls.Add(Me.BL_5_EST_1)
        Me.TabControl8.Controls.Add(Me.BL_5_EST_2)
        Me.TabControl8.Controls.Add(Me.BL_6_EST)
        Me.TabControl8.Controls.Add(Me.BL_7_EST)
        Me.TabControl8.Controls.Add(Me.BL_8_EST)
        Me.TabControl8.Controls.Add(Me.BL_DUP_SIME)
        Me.TabControl8.Controls.Add(Me.BL_9_EST)
        Me.TabControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl8.Location = New System.Drawing.Point(0, 0)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(1346, 683)
        Me.TabControl8.TabIndex = 0
        '
        'BL_1_EST
        '
        Me.BL_1_EST.Controls.Add(Me.Label12)
        Me.BL_1_EST.Controls.Add(Me.Label38)
        Me.BL_1_EST.Controls.Add(Me.Label78)
        Me.BL_1_EST.Controls.Add(Me.Label81)
        Me.BL_1_EST.Controls.Add(Me.PictureBox26)
        Me.BL_1_EST.Controls.Add(Me.Btn_Apagar_1)
        Me.BL_1_EST.Controls.Add(Me.Btn_Adc_1)
        Me.BL_1_EST.Controls.Add(Me.BLOCO_1DataGridView)
        Me.BL_1_EST.Location = New System.Drawing.Point(4, 22)
        Me.BL_1_EST.Name = "BL_1_EST"
        Me.BL_1_EST.Size = New System.Drawing.Size(1338, 657)
        Me.BL_1_EST.TabIndex = 11
        Me.BL_1_EST.Text = "Com 1 Estaca"
        Me.BL_1_EST.UseVisualStyleBackColor = True
        '
        'Btn_Apagar_1
        '
        Me.Btn_Apagar_1.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Apagar_1.Name = "Btn_Apagar_1"
        Me.Btn_Apagar_1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Apagar_1.TabIndex = 14
        Me.Btn_Apagar_1.Text = "Apagar Linha"
        Me.Btn_Apagar_1.UseVisualStyleBackColor = True
        '
        'Btn_Adc_1
        '
        Me.Btn_Adc_1.Location = New System.Drawing.Point(585, 345)
        Me.Btn_Adc_1.Name = "Btn_Adc_1"
        Me.Btn_Adc_1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Adc_1.TabIndex = 13
        Me.Btn_Adc_1.Text = "Adicionar Linha"
        Me.Btn_Adc_1.UseVisualStyleBackColor = True
        '
        'BLOCO_1DataGridView
        '
        Me.BLOCO_1DataGridView.AllowUserToAddRows = False
        Me.BLOCO_1DataGridView.AllowUserToResizeColumns = False
        Me.BLOCO_1DataGridView.AllowUserToResizeRows = False
        Me.BLOCO_1DataGridView.AutoGenerateColumns = False
        Me.BLOCO_1DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BLOCO_1DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn13})
        Me.BLOCO_1DataGridView.DataSource = Me.BLOCO_1BindingSource2
        Me.BLOCO_1DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_1DataGridView.Name = "BLOCO_1DataGridView"
        Me.BLOCO_1DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_1DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "NOME"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn11.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LARGURA"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn12.HeaderText = "L(m)"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn14.HeaderText = "C(m)"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ALTURA"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn13.HeaderText = "H(m)"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'BLOCO_1BindingSource2
        '
        Me.BLOCO_1BindingSource2.DataMember = "BLOCO_1"
        Me.BLOCO_1BindingSource2.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_2_EST
        '
        Me.BL_2_EST.Controls.Add(Me.Btn_Al_2Est)
        Me.BL_2_EST.Controls.Add(Me.Label50)
        Me.BL_2_EST.Controls.Add(Me.Label16)
        Me.BL_2_EST.Controls.Add(Me.Label15)
        Me.BL_2_EST.Controls.Add(Me.Label11)
        Me.BL_2_EST.Controls.Add(Me.Label10)
        Me.BL_2_EST.Controls.Add(Me.Label9)
        Me.BL_2_EST.Controls.Add(Me.PictureBox3)
        Me.BL_2_EST.Controls.Add(Me.Btn_BL2)
        Me.BL_2_EST.Controls.Add(Me.BLOCO_2DataGridView)
        Me.BL_2_EST.Location = New System.Drawing.Point(4, 22)
        Me.BL_2_EST.Name = "BL_2_EST"
        Me.BL_2_EST.Padding = New System.Windows.Forms.Padding(3)
        Me.BL_2_EST.Size = New System.Drawing.Size(1338, 657)
        Me.BL_2_EST.TabIndex = 0
        Me.BL_2_EST.Text = "Com 2 Estacas"
        Me.BL_2_EST.UseVisualStyleBackColor = True
        '
        'Btn_Al_2Est
        '
        Me.Btn_Al_2Est.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_2Est.Name = "Btn_Al_2Est"
        Me.Btn_Al_2Est.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_2Est.TabIndex = 12
        Me.Btn_Al_2Est.Text = "Apagar Linha"
        Me.Btn_Al_2Est.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(1027, 168)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(14, 13)
        Me.Label50.TabIndex = 11
        Me.Label50.Text = "E"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1125, 281)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "H"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(930, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "L"
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1125, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "My"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(995, 61)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "C"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(845, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Representação do Bloco:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'Btn_BL2
        '
        Me.Btn_BL2.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL2.Name = "Btn_BL2"
        Me.Btn_BL2.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL2.TabIndex = 1
        Me.Btn_BL2.Text = "Adicionar Linha"
        Me.Btn_BL2.UseVisualStyleBackColor = True
        '
        'BLOCO_2DataGridView
        '
        Me.BLOCO_2DataGridView.AllowUserToAddRows = False
        Me.BLOCO_2DataGridView.AutoGenerateColumns = False
        Me.BLOCO_2DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BLOCO_2DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn57})
        Me.BLOCO_2DataGridView.DataSource = Me.BLOCO_2BindingSource
        Me.BLOCO_2DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_2DataGridView.Name = "BLOCO_2DataGridView"
        Me.BLOCO_2DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_2DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "NOME"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn53.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "E"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn55.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "LARGURA"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn56.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn56.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn58.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn58.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ALTURA"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn57.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'BLOCO_2BindingSource
        '
        Me.BLOCO_2BindingSource.DataMember = "BLOCO_2"
        Me.BLOCO_2BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_3_EST_1
        '
        Me.BL_3_EST_1.Controls.Add(Me.Btn_Al_3Est_t1)
        Me.BL_3_EST_1.Controls.Add(Me.Label128)
        Me.BL_3_EST_1.Controls.Add(Me.Label131)
        Me.BL_3_EST_1.Controls.Add(Me.Label52)
        Me.BL_3_EST_1.Controls.Add(Me.Label51)
        Me.BL_3_EST_1.Controls.Add(Me.Label14)
        Me.BL_3_EST_1.Controls.Add(Me.Label87)
        Me.BL_3_EST_1.Controls.Add(Me.Label86)
        Me.BL_3_EST_1.Controls.Add(Me.Label85)
        Me.BL_3_EST_1.Controls.Add(Me.PictureBox5)
        Me.BL_3_EST_1.Controls.Add(Me.Btn_BL3_T1)
        Me.BL_3_EST_1.Controls.Add(Me.BLOCO_3_T_1DataGridView)
        Me.BL_3_EST_1.Location = New System.Drawing.Point(4, 22)
        Me.BL_3_EST_1.Name = "BL_3_EST_1"
        Me.BL_3_EST_1.Padding = New System.Windows.Forms.Padding(3)
        Me.BL_3_EST_1.Size = New System.Drawing.Size(1338, 657)
        Me.BL_3_EST_1.TabIndex = 1
        Me.BL_3_EST_1.Text = "Com 3 Estacas (Tipo 1)"
        Me.BL_3_EST_1.UseVisualStyleBackColor = True
        '
        'Btn_Al_3Est_t1
        '
        Me.Btn_Al_3Est_t1.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_3Est_t1.Name = "Btn_Al_3Est_t1"
        Me.Btn_Al_3Est_t1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_3Est_t1.TabIndex = 30
        Me.Btn_Al_3Est_t1.Text = "Apagar Linha"
        Me.Btn_Al_3Est_t1.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.AutoEllipsis = True
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(1024, 37)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(21, 13)
        Me.Label128.TabIndex = 29
        Me.Label128.Text = "Mx"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label131
        '
        Me.Label131.AutoEllipsis = True
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(1108, 160)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(21, 13)
        Me.Label131.TabIndex = 28
        Me.Label131.Text = "My"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(1009, 222)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(14, 13)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "E"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(1092, 284)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(14, 13)
        Me.Label51.TabIndex = 9
        Me.Label51.Text = "B"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(845, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Representação do Bloco:"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(1031, 68)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(14, 13)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "C"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(1092, 125)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(14, 13)
        Me.Label86.TabIndex = 6
        Me.Label86.Text = "B"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(984, 46)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(14, 13)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "A"
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'Btn_BL3_T1
        '
        Me.Btn_BL3_T1.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL3_T1.Name = "Btn_BL3_T1"
        Me.Btn_BL3_T1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL3_T1.TabIndex = 3
        Me.Btn_BL3_T1.Text = "Adicionar Linha"
        Me.Btn_BL3_T1.UseVisualStyleBackColor = True
        '
        'BLOCO_3_T_1DataGridView
        '
        Me.BLOCO_3_T_1DataGridView.AllowUserToAddRows = False
        Me.BLOCO_3_T_1DataGridView.AutoGenerateColumns = False
        Me.BLOCO_3_T_1DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_3_T_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_3_T_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.A, Me.B, Me.C, Me.DataGridViewTextBoxColumn64})
        Me.BLOCO_3_T_1DataGridView.DataSource = Me.BLOCO_3_T_1BindingSource
        Me.BLOCO_3_T_1DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_3_T_1DataGridView.Name = "BLOCO_3_T_1DataGridView"
        Me.BLOCO_3_T_1DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_3_T_1DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "NOME"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn61.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 110
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "E"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn62.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 110
        '
        'A
        '
        Me.A.DataPropertyName = "A"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.A.DefaultCellStyle = DataGridViewCellStyle22
        Me.A.HeaderText = "A (m)"
        Me.A.Name = "A"
        Me.A.Width = 110
        '
        'B
        '
        Me.B.DataPropertyName = "B"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.B.DefaultCellStyle = DataGridViewCellStyle23
        Me.B.HeaderText = "B (m)"
        Me.B.Name = "B"
        Me.B.Width = 110
        '
        'C
        '
        Me.C.DataPropertyName = "C"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C.DefaultCellStyle = DataGridViewCellStyle24
        Me.C.HeaderText = "C (m)"
        Me.C.Name = "C"
        Me.C.Width = 110
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ALTURA"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn64.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 107
        '
        'BLOCO_3_T_1BindingSource
        '
        Me.BLOCO_3_T_1BindingSource.DataMember = "BLOCO_3_T_1"
        Me.BLOCO_3_T_1BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_3_EST_2
        '
        Me.BL_3_EST_2.Controls.Add(Me.Btn_Al_3Est_t2)
        Me.BL_3_EST_2.Controls.Add(Me.Label133)
        Me.BL_3_EST_2.Controls.Add(Me.Label20)
        Me.BL_3_EST_2.Controls.Add(Me.Label25)
        Me.BL_3_EST_2.Controls.Add(Me.Label18)
        Me.BL_3_EST_2.Controls.Add(Me.Label19)
        Me.BL_3_EST_2.Controls.Add(Me.Label23)
        Me.BL_3_EST_2.Controls.Add(Me.Label24)
        Me.BL_3_EST_2.Controls.Add(Me.PictureBox4)
        Me.BL_3_EST_2.Controls.Add(Me.Btn_Bl3_t2)
        Me.BL_3_EST_2.Controls.Add(Me.BLOCO_3_T_2DataGridView)
        Me.BL_3_EST_2.Location = New System.Drawing.Point(4, 22)
        Me.BL_3_EST_2.Name = "BL_3_EST_2"
        Me.BL_3_EST_2.Size = New System.Drawing.Size(1338, 657)
        Me.BL_3_EST_2.TabIndex = 2
        Me.BL_3_EST_2.Text = "Com 3 Estacas (Tipo 2)"
        Me.BL_3_EST_2.UseVisualStyleBackColor = True
        '
        'Btn_Al_3Est_t2
        '
        Me.Btn_Al_3Est_t2.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_3Est_t2.Name = "Btn_Al_3Est_t2"
        Me.Btn_Al_3Est_t2.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_3Est_t2.TabIndex = 29
        Me.Btn_Al_3Est_t2.Text = "Apagar Linha"
        Me.Btn_Al_3Est_t2.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.AutoEllipsis = True
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(1122, 104)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(21, 13)
        Me.Label133.TabIndex = 28
        Me.Label133.Text = "My"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(1145, 267)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "H"
        '
        'BL_4_EST
        '
        Me.BL_4_EST.Controls.Add(Me.Btn_Al_4Est)
        Me.BL_4_EST.Controls.Add(Me.Label132)
        Me.BL_4_EST.Controls.Add(Me.Label134)
        Me.BL_4_EST.Controls.Add(Me.Label17)
        Me.BL_4_EST.Controls.Add(Me.Label103)
        Me.BL_4_EST.Controls.Add(Me.Label104)
        Me.BL_4_EST.Controls.Add(Me.Label106)
        Me.BL_4_EST.Controls.Add(Me.Label109)
        Me.BL_4_EST.Controls.Add(Me.Label110)
        Me.BL_4_EST.Controls.Add(Me.PictureBox6)
        Me.BL_4_EST.Controls.Add(Me.Btn_BL4)
        Me.BL_4_EST.Controls.Add(Me.BLOCO_4DataGridView)
        Me.BL_4_EST.Location = New System.Drawing.Point(4, 22)
        Me.BL_4_EST.Name = "BL_4_EST"
        Me.BL_4_EST.Size = New System.Drawing.Size(1338, 657)
        Me.BL_4_EST.TabIndex = 3
        Me.BL_4_EST.Text = "Com 4 Estacas"
        Me.BL_4_EST.UseVisualStyleBackColor = True
        '
        'Btn_Al_4Est
        '
        Me.Btn_Al_4Est.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_4Est.Name = "Btn_Al_4Est"
        Me.Btn_Al_4Est.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_4Est.TabIndex = 31
        Me.Btn_Al_4Est.Text = "Apagar Linha"
        Me.Btn_Al_4Est.UseVisualStyleBackColor = True
        '
        'Label132
        '
        Me.Label132.AutoEllipsis = True
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(1036, 25)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(21, 13)
        Me.Label132.TabIndex = 30
        Me.Label132.Text = "Mx"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label134
        '
        Me.Label134.AutoEllipsis = True
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(1112, 92)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(21, 13)
        Me.Label134.TabIndex = 29
        Me.Label134.Text = "My"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(1101, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "H"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(1020, 186)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(14, 13)
        Me.Label103.TabIndex = 27
        Me.Label103.Text = "E"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(1100, 123)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(14, 13)
        Me.Label104.TabIndex = 26
        Me.Label104.Text = "E"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(945, 106)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(13, 13)
        Me.Label106.TabIndex = 24
        Me.Label106.Text = "L"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(996, 30)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(14, 13)
        Me.Label109.TabIndex = 21
        Me.Label109.Text = "C"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(845, 25)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(128, 13)
        Me.Label110.TabIndex = 20
        Me.Label110.Text = "Representação do Bloco:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'Btn_BL4
        '
        Me.Btn_BL4.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL4.Name = "Btn_BL4"
        Me.Btn_BL4.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL4.TabIndex = 3
        Me.Btn_BL4.Text = "Adicionar Linha"
        Me.Btn_BL4.UseVisualStyleBackColor = True
        '
        'BL_5_EST_1
        '
        Me.BL_5_EST_1.Controls.Add(Me.Btn_Al_5Est_t1)
        Me.BL_5_EST_1.Controls.Add(Me.Label135)
        Me.BL_5_EST_1.Controls.Add(Me.Label136)
        Me.BL_5_EST_1.Controls.Add(Me.Label54)
        Me.BL_5_EST_1.Controls.Add(Me.Label53)
        Me.BL_5_EST_1.Controls.Add(Me.Label22)
        Me.BL_5_EST_1.Controls.Add(Me.Label21)
        Me.BL_5_EST_1.Controls.Add(Me.Label91)
        Me.BL_5_EST_1.Controls.Add(Me.Label90)
        Me.BL_5_EST_1.Controls.Add(Me.Label89)
        Me.BL_5_EST_1.Controls.Add(Me.Label88)
        Me.BL_5_EST_1.Controls.Add(Me.PictureBox7)
        Me.BL_5_EST_1.Controls.Add(Me.Btn_BL5_T1)
        Me.BL_5_EST_1.Controls.Add(Me.BLOCO_5_T_1DataGridView)
        Me.BL_5_EST_1.Location = New System.Drawing.Point(4, 22)
        Me.BL_5_EST_1.Name = "BL_5_EST_1"
        Me.BL_5_EST_1.Size = New System.Drawing.Size(1338, 657)
        Me.BL_5_EST_1.TabIndex = 4
        Me.BL_5_EST_1.Text = "Com 5 Estacas (Tipo 1)"
        Me.BL_5_EST_1.UseVisualStyleBackColor = True
        '
        'Btn_Al_5Est_t1
        '
        Me.Btn_Al_5Est_t1.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_5Est_t1.Name = "Btn_Al_5Est_t1"
        Me.Btn_Al_5Est_t1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_5Est_t1.TabIndex = 30
        Me.Btn_Al_5Est_t1.Text = "Apagar Linha"
        Me.Btn_Al_5Est_t1.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoEllipsis = True
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(1042, 25)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(21, 13)
        Me.Label135.TabIndex = 29
        Me.Label135.Text = "Mx"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label136
        '
        Me.Label136.AutoEllipsis = True
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(1107, 95)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(21, 13)
        Me.Label136.TabIndex = 28
        Me.Label136.Text = "My"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(1134, 283)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 13)
        Me.Label54.TabIndex = 24
        Me.Label54.Text = "H"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(1058, 176)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(14, 13)
        Me.Label53.TabIndex = 23
        Me.Label53.Text = "E"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(1004, 176)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 13)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "E"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(845, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 13)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "Representação do Bloco:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(935, 104)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(14, 13)
        Me.Label91.TabIndex = 9
        Me.Label91.Text = "B"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(1145, 165)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(14, 13)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "C"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(1031, 205)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(15, 13)
        Me.Label89.TabIndex = 7
        Me.Label89.Text = "D"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(1013, 39)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(14, 13)
        Me.Label88.TabIndex = 6
        Me.Label88.Text = "A"
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 5
        Me.PictureBox7.TabStop = False
        '
        'Btn_BL5_T1
        '
        Me.Btn_BL5_T1.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL5_T1.Name = "Btn_BL5_T1"
        Me.Btn_BL5_T1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL5_T1.TabIndex = 3
        Me.Btn_BL5_T1.Text = "Adicionar Linha"
        Me.Btn_BL5_T1.UseVisualStyleBackColor = True
        '
        'BLOCO_5_T_1DataGridView
        '
        Me.BLOCO_5_T_1DataGridView.AllowUserToAddRows = False
        Me.BLOCO_5_T_1DataGridView.AutoGenerateColumns = False
        Me.BLOCO_5_T_1DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_5_T_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_5_T_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn86, Me.D, Me.DataGridViewTextBoxColumn371, Me.DataGridViewTextBoxColumn378})
        Me.BLOCO_5_T_1DataGridView.DataSource = Me.BLOCO_5_T_1BindingSource
        Me.BLOCO_5_T_1DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_5_T_1DataGridView.Name = "BLOCO_5_T_1DataGridView"
        Me.BLOCO_5_T_1DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_5_T_1DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "NOME"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn81.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn81.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Width = 94
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "A"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn22.HeaderText = "A (m)"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 94
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "B"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn84.HeaderText = "B (m)"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 94
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "C"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn86.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Width = 94
        '
        'D
        '
        Me.D.DataPropertyName = "D"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D.DefaultCellStyle = DataGridViewCellStyle30
        Me.D.HeaderText = "D (m)"
        Me.D.Name = "D"
        Me.D.Width = 94
        '
        'DataGridViewTextBoxColumn371
        '
        Me.DataGridViewTextBoxColumn371.DataPropertyName = "E"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn371.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn371.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn371.Name = "DataGridViewTextBoxColumn371"
        Me.DataGridViewTextBoxColumn371.Width = 94
        '
        'DataGridViewTextBoxColumn378
        '
        Me.DataGridViewTextBoxColumn378.DataPropertyName = "ALTURA"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn378.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn378.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn378.Name = "DataGridViewTextBoxColumn378"
        Me.DataGridViewTextBoxColumn378.Width = 93
        '
        'BLOCO_5_T_1BindingSource
        '
        Me.BLOCO_5_T_1BindingSource.DataMember = "BLOCO_5_T_1"
        Me.BLOCO_5_T_1BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_5_EST_2
        '
        Me.BL_5_EST_2.Controls.Add(Me.Btn_Al_5est_t2)
        Me.BL_5_EST_2.Controls.Add(Me.Label137)
        Me.BL_5_EST_2.Controls.Add(Me.Label138)
        Me.BL_5_EST_2.Controls.Add(Me.Label61)
        Me.BL_5_EST_2.Controls.Add(Me.Label62)
        Me.BL_5_EST_2.Controls.Add(Me.Label64)
        Me.BL_5_EST_2.Controls.Add(Me.Label66)
        Me.BL_5_EST_2.Controls.Add(Me.Label55)
        Me.BL_5_EST_2.Controls.Add(Me.PictureBox8)
        Me.BL_5_EST_2.Controls.Add(Me.Btn_BL5_T2)
        Me.BL_5_EST_2.Controls.Add(Me.BLOCO_5_T_2DataGridView)
        Me.BL_5_EST_2.Location = New System.Drawing.Point(4, 22)
        Me.BL_5_EST_2.Name = "BL_5_EST_2"
        Me.BL_5_EST_2.Size = New System.Drawing.Size(1338, 657)
        Me.BL_5_EST_2.TabIndex = 5
        Me.BL_5_EST_2.Text = "Com 5 Estacas (Tipo 2)"
        Me.BL_5_EST_2.UseVisualStyleBackColor = True
        '
        'Btn_Al_5est_t2
        '
        Me.Btn_Al_5est_t2.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_5est_t2.Name = "Btn_Al_5est_t2"
        Me.Btn_Al_5est_t2.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_5est_t2.TabIndex = 33
        Me.Btn_Al_5est_t2.Text = "Apagar Linha"
        Me.Btn_Al_5est_t2.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.AutoEllipsis = True
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(1042, 30)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(21, 13)
        Me.Label137.TabIndex = 32
        Me.Label137.Text = "Mx"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label138
        '
        Me.Label138.AutoEllipsis = True
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(1112, 129)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(21, 13)
        Me.Label138.TabIndex = 31
        Me.Label138.Text = "My"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(1118, 298)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(15, 13)
        Me.Label61.TabIndex = 30
        Me.Label61.Text = "H"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(1064, 100)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(14, 13)
        Me.Label62.TabIndex = 29
        Me.Label62.Text = "E"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(1001, 30)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 13)
        Me.Label64.TabIndex = 27
        Me.Label64.Text = "C"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(946, 111)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 13)
        Me.Label66.TabIndex = 25
        Me.Label66.Text = "L"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(845, 25)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(128, 13)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "Representação do Bloco:"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 5
        Me.PictureBox8.TabStop = False
        '
        'Btn_BL5_T2
        '
        Me.Btn_BL5_T2.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL5_T2.Name = "Btn_BL5_T2"
        Me.Btn_BL5_T2.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL5_T2.TabIndex = 3
        Me.Btn_BL5_T2.Text = "Adicionar Linha"
        Me.Btn_BL5_T2.UseVisualStyleBackColor = True
        '
        'BLOCO_5_T_2DataGridView
        '
        Me.BLOCO_5_T_2DataGridView.AllowUserToAddRows = False
        Me.BLOCO_5_T_2DataGridView.AutoGenerateColumns = False
        Me.BLOCO_5_T_2DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_5_T_2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_5_T_2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn96})
        Me.BLOCO_5_T_2DataGridView.DataSource = Me.BLOCO_5_T_2BindingSource
        Me.BLOCO_5_T_2DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_5_T_2DataGridView.Name = "BLOCO_5_T_2DataGridView"
        Me.BLOCO_5_T_2DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_5_T_2DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "NOME"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn90.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn90.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Width = 131
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "E"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn91.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn91.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Width = 132
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "LARGURA"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn92.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn92.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Width = 131
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "ALTURA"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn93.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn93.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Width = 132
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn96.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn96.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 131
        '
        'BLOCO_5_T_2BindingSource
        '
        Me.BLOCO_5_T_2BindingSource.DataMember = "BLOCO_5_T_2"
        Me.BLOCO_5_T_2BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_6_EST
        '
        Me.BL_6_EST.Controls.Add(Me.Btn_Al_6Est)
        Me.BL_6_EST.Controls.Add(Me.Label63)
        Me.BL_6_EST.Controls.Add(Me.Label101)
        Me.BL_6_EST.Controls.Add(Me.Label100)
        Me.BL_6_EST.Controls.Add(Me.Label99)
        Me.BL_6_EST.Controls.Add(Me.Label94)
        Me.BL_6_EST.Controls.Add(Me.Label95)
        Me.BL_6_EST.Controls.Add(Me.Label96)
        Me.BL_6_EST.Controls.Add(Me.Label97)
        Me.BL_6_EST.Controls.Add(Me.Label98)
        Me.BL_6_EST.Controls.Add(Me.PictureBox9)
        Me.BL_6_EST.Controls.Add(Me.Btn_BL6)
        Me.BL_6_EST.Controls.Add(Me.BLOCO_6DataGridView)
        Me.BL_6_EST.Location = New System.Drawing.Point(4, 22)
        Me.BL_6_EST.Name = "BL_6_EST"
        Me.BL_6_EST.Size = New System.Drawing.Size(1338, 657)
        Me.BL_6_EST.TabIndex = 6
        Me.BL_6_EST.Text = "Com 6 Estacas "
        Me.BL_6_EST.UseVisualStyleBackColor = True
        '
        'Btn_Al_6Est
        '
        Me.Btn_Al_6Est.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_6Est.Name = "Btn_Al_6Est"
        Me.Btn_Al_6Est.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_6Est.TabIndex = 21
        Me.Btn_Al_6Est.Text = "Apagar Linha"
        Me.Btn_Al_6Est.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(1144, 123)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 13)
        Me.Label63.TabIndex = 20
        Me.Label63.Text = "E"
        '
        'Label101
        '
        Me.Label101.AutoEllipsis = True
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(1039, 44)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(21, 13)
        Me.Label101.TabIndex = 19
        Me.Label101.Text = "Mx"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(1058, 196)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(14, 13)
        Me.Label100.TabIndex = 18
        Me.Label100.Text = "E"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(997, 196)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(14, 13)
        Me.Label99.TabIndex = 17
        Me.Label99.Text = "E"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(1134, 288)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(15, 13)
        Me.Label94.TabIndex = 15
        Me.Label94.Text = "H"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(925, 123)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 13)
        Me.Label95.TabIndex = 14
        Me.Label95.Text = "L"
        '
        'Label96
        '
        Me.Label96.AutoEllipsis = True
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(1112, 113)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(21, 13)
        Me.Label96.TabIndex = 13
        Me.Label96.Text = "My"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(988, 53)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(14, 13)
        Me.Label97.TabIndex = 12
        Me.Label97.Text = "C"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(845, 25)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(128, 13)
        Me.Label98.TabIndex = 11
        Me.Label98.Text = "Representação do Bloco:"
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 5
        Me.PictureBox9.TabStop = False
        '
        'Btn_BL6
        '
        Me.Btn_BL6.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL6.Name = "Btn_BL6"
        Me.Btn_BL6.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL6.TabIndex = 3
        Me.Btn_BL6.Text = "Adicionar Linha"
        Me.Btn_BL6.UseVisualStyleBackColor = True
        '
        'BLOCO_6DataGridView
        '
        Me.BLOCO_6DataGridView.AllowUserToAddRows = False
        Me.BLOCO_6DataGridView.AutoGenerateColumns = False
        Me.BLOCO_6DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BLOCO_6DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_6DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_6DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103})
        Me.BLOCO_6DataGridView.DataSource = Me.BLOCO_6BindingSource
        Me.BLOCO_6DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_6DataGridView.Name = "BLOCO_6DataGridView"
        Me.BLOCO_6DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_6DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "NOME"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn97.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn97.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "E"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn98.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn98.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "LARGURA"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn99.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn99.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn102.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn102.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "ALTURA"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn103.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn103.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'BLOCO_6BindingSource
        '
        Me.BLOCO_6BindingSource.DataMember = "BLOCO_6"
        Me.BLOCO_6BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_7_EST
        '
        Me.BL_7_EST.Controls.Add(Me.Btn_Al_7Est)
        Me.BL_7_EST.Controls.Add(Me.Label107)
        Me.BL_7_EST.Controls.Add(Me.Label111)
        Me.BL_7_EST.Controls.Add(Me.Label113)
        Me.BL_7_EST.Controls.Add(Me.Label115)
        Me.BL_7_EST.Controls.Add(Me.Label116)
        Me.BL_7_EST.Controls.Add(Me.Label117)
        Me.BL_7_EST.Controls.Add(Me.Label56)
        Me.BL_7_EST.Controls.Add(Me.PictureBox10)
        Me.BL_7_EST.Controls.Add(Me.Btn_BL7)
        Me.BL_7_EST.Controls.Add(Me.BLOCO_7DataGridView)
        Me.BL_7_EST.Location = New System.Drawing.Point(4, 22)
        Me.BL_7_EST.Name = "BL_7_EST"
        Me.BL_7_EST.Size = New System.Drawing.Size(1338, 657)
        Me.BL_7_EST.TabIndex = 7
        Me.BL_7_EST.Text = "Com 7 Estacas"
        Me.BL_7_EST.UseVisualStyleBackColor = True
        '
        'Btn_Al_7Est
        '
        Me.Btn_Al_7Est.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_7Est.Name = "Btn_Al_7Est"
        Me.Btn_Al_7Est.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_7Est.TabIndex = 28
        Me.Btn_Al_7Est.Text = "Apagar Linha"
        Me.Btn_Al_7Est.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(1024, 204)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(14, 13)
        Me.Label107.TabIndex = 27
        Me.Label107.Text = "E"
        '
        'Label111
        '
        Me.Label111.AutoEllipsis = True
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(1037, 54)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(21, 13)
        Me.Label111.TabIndex = 26
        Me.Label111.Text = "Mx"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(1117, 297)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(15, 13)
        Me.Label113.TabIndex = 24
        Me.Label113.Text = "H"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(1130, 126)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(13, 13)
        Me.Label115.TabIndex = 23
        Me.Label115.Text = "L"
        '
        'Label116
        '
        Me.Label116.AutoEllipsis = True
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(1097, 141)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(21, 13)
        Me.Label116.TabIndex = 22
        Me.Label116.Text = "My"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(1024, 25)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(14, 13)
        Me.Label117.TabIndex = 21
        Me.Label117.Text = "C"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(845, 25)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(128, 13)
        Me.Label56.TabIndex = 6
        Me.Label56.Text = "Representação do Bloco:"
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 5
        Me.PictureBox10.TabStop = False
        '
        'Btn_BL7
        '
        Me.Btn_BL7.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL7.Name = "Btn_BL7"
        Me.Btn_BL7.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL7.TabIndex = 3
        Me.Btn_BL7.Text = "Adicionar Linha"
        Me.Btn_BL7.UseVisualStyleBackColor = True
        '
        'BLOCO_7DataGridView
        '
        Me.BLOCO_7DataGridView.AllowUserToAddRows = False
        Me.BLOCO_7DataGridView.AutoGenerateColumns = False
        Me.BLOCO_7DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_7DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_7DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110})
        Me.BLOCO_7DataGridView.DataSource = Me.BLOCO_7BindingSource
        Me.BLOCO_7DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_7DataGridView.Name = "BLOCO_7DataGridView"
        Me.BLOCO_7DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_7DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "NOME"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn104.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn104.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.Width = 131
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "E"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn105.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn105.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.Width = 132
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "LARGURA"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn108.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn108.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.Width = 131
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "ALTURA"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn109.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn109.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.Width = 132
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn110.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn110.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.Width = 131
        '
        'BLOCO_7BindingSource
        '
        Me.BLOCO_7BindingSource.DataMember = "BLOCO_7"
        Me.BLOCO_7BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_8_EST
        '
        Me.BL_8_EST.Controls.Add(Me.Btn_Al_8Est_t1)
        Me.BL_8_EST.Controls.Add(Me.Label69)
        Me.BL_8_EST.Controls.Add(Me.Label65)
        Me.BL_8_EST.Controls.Add(Me.Label67)
        Me.BL_8_EST.Controls.Add(Me.Label72)
        Me.BL_8_EST.Controls.Add(Me.Label73)
        Me.BL_8_EST.Controls.Add(Me.Label74)
        Me.BL_8_EST.Controls.Add(Me.Label57)
        Me.BL_8_EST.Controls.Add(Me.PictureBox11)
        Me.BL_8_EST.Controls.Add(Me.Btn_BL8_T1)
        Me.BL_8_EST.Controls.Add(Me.BLOCO_8DataGridView)
        Me.BL_8_EST.Location = New System.Drawing.Point(4, 22)
        Me.BL_8_EST.Name = "BL_8_EST"
        Me.BL_8_EST.Size = New System.Drawing.Size(1338, 657)
        Me.BL_8_EST.TabIndex = 8
        Me.BL_8_EST.Text = "Com 8 Estacas (Tipo 1)"
        Me.BL_8_EST.UseVisualStyleBackColor = True
        '
        'Btn_Al_8Est_t1
        '
        Me.Btn_Al_8Est_t1.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_8Est_t1.Name = "Btn_Al_8Est_t1"
        Me.Btn_Al_8Est_t1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_8Est_t1.TabIndex = 30
        Me.Btn_Al_8Est_t1.Text = "Apagar Linha"
        Me.Btn_Al_8Est_t1.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(1148, 307)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(15, 13)
        Me.Label69.TabIndex = 29
        Me.Label69.Text = "H"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(1098, 92)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(14, 13)
        Me.Label65.TabIndex = 28
        Me.Label65.Text = "E"
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(1041, 31)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(21, 13)
        Me.Label67.TabIndex = 27
        Me.Label67.Text = "Mx"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(917, 106)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(13, 13)
        Me.Label72.TabIndex = 23
        Me.Label72.Text = "L"
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(1082, 119)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(21, 13)
        Me.Label73.TabIndex = 22
        Me.Label73.Text = "My"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(984, 31)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(14, 13)
        Me.Label74.TabIndex = 21
        Me.Label74.Text = "C"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(845, 25)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(128, 13)
        Me.Label57.TabIndex = 6
        Me.Label57.Text = "Representação do Bloco:"
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 5
        Me.PictureBox11.TabStop = False
        '
        'Btn_BL8_T1
        '
        Me.Btn_BL8_T1.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL8_T1.Name = "Btn_BL8_T1"
        Me.Btn_BL8_T1.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL8_T1.TabIndex = 3
        Me.Btn_BL8_T1.Text = "Adicionar Linha"
        Me.Btn_BL8_T1.UseVisualStyleBackColor = True
        '
        'BLOCO_8DataGridView
        '
        Me.BLOCO_8DataGridView.AllowUserToAddRows = False
        Me.BLOCO_8DataGridView.AutoGenerateColumns = False
        Me.BLOCO_8DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_8DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_8DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115})
        Me.BLOCO_8DataGridView.DataSource = Me.BLOCO_8BindingSource
        Me.BLOCO_8DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_8DataGridView.Name = "BLOCO_8DataGridView"
        Me.BLOCO_8DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_8DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "NOME"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn111.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn111.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.Width = 131
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "E"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn112.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn112.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Width = 132
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "LARGURA"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn113.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn113.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Width = 131
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "ALTURA"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn114.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn114.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.Width = 132
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn115.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn115.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Width = 131
        '
        'BLOCO_8BindingSource
        '
        Me.BLOCO_8BindingSource.DataMember = "BLOCO_8"
        Me.BLOCO_8BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_DUP_SIME
        '
        Me.BL_DUP_SIME.Controls.Add(Me.Btn_Al_8Est_t2)
        Me.BL_DUP_SIME.Controls.Add(Me.Label79)
        Me.BL_DUP_SIME.Controls.Add(Me.Label130)
        Me.BL_DUP_SIME.Controls.Add(Me.Label129)
        Me.BL_DUP_SIME.Controls.Add(Me.Label75)
        Me.BL_DUP_SIME.Controls.Add(Me.Label76)
        Me.BL_DUP_SIME.Controls.Add(Me.Label77)
        Me.BL_DUP_SIME.Controls.Add(Me.Label93)
        Me.BL_DUP_SIME.Controls.Add(Me.Label102)
        Me.BL_DUP_SIME.Controls.Add(Me.Label105)
        Me.BL_DUP_SIME.Controls.Add(Me.Label59)
        Me.BL_DUP_SIME.Controls.Add(Me.PictureBox12)
        Me.BL_DUP_SIME.Controls.Add(Me.Btn_BL8_T2)
        Me.BL_DUP_SIME.Controls.Add(Me.BLOCO_DUPLADataGridView)
        Me.BL_DUP_SIME.Location = New System.Drawing.Point(4, 22)
        Me.BL_DUP_SIME.Name = "BL_DUP_SIME"
        Me.BL_DUP_SIME.Size = New System.Drawing.Size(1338, 657)
        Me.BL_DUP_SIME.TabIndex = 10
        Me.BL_DUP_SIME.Text = "Com 8 Estacas (Tipo 2)"
        Me.BL_DUP_SIME.UseVisualStyleBackColor = True
        '
        'Btn_Al_8Est_t2
        '
        Me.Btn_Al_8Est_t2.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_8Est_t2.Name = "Btn_Al_8Est_t2"
        Me.Btn_Al_8Est_t2.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_8Est_t2.TabIndex = 33
        Me.Btn_Al_8Est_t2.Text = "Apagar Linha"
        Me.Btn_Al_8Est_t2.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(1153, 298)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(15, 13)
        Me.Label79.TabIndex = 32
        Me.Label79.Text = "H"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(969, 178)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(14, 13)
        Me.Label130.TabIndex = 31
        Me.Label130.Text = "E"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(1079, 178)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(14, 13)
        Me.Label129.TabIndex = 30
        Me.Label129.Text = "E"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(1162, 112)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(14, 13)
        Me.Label75.TabIndex = 28
        Me.Label75.Text = "E"
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(1035, 41)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(21, 13)
        Me.Label76.TabIndex = 27
        Me.Label76.Text = "Mx"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(1021, 178)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(14, 13)
        Me.Label77.TabIndex = 26
        Me.Label77.Text = "E"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(897, 112)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(13, 13)
        Me.Label93.TabIndex = 23
        Me.Label93.Text = "L"
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(1072, 100)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(21, 13)
        Me.Label102.TabIndex = 22
        Me.Label102.Text = "My"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(969, 41)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(14, 13)
        Me.Label105.TabIndex = 21
        Me.Label105.Text = "C"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(845, 25)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(128, 13)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "Representação do Bloco:"
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 5
        Me.PictureBox12.TabStop = False
        '
        'Btn_BL8_T2
        '
        Me.Btn_BL8_T2.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL8_T2.Name = "Btn_BL8_T2"
        Me.Btn_BL8_T2.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL8_T2.TabIndex = 3
        Me.Btn_BL8_T2.Text = "Adicionar Linha"
        Me.Btn_BL8_T2.UseVisualStyleBackColor = True
        '
        'BLOCO_DUPLADataGridView
        '
        Me.BLOCO_DUPLADataGridView.AllowUserToAddRows = False
        Me.BLOCO_DUPLADataGridView.AutoGenerateColumns = False
        Me.BLOCO_DUPLADataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_DUPLADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_DUPLADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn635, Me.E, Me.DataGridViewTextBoxColumn640, Me.DataGridViewTextBoxColumn641, Me.DataGridViewTextBoxColumn642})
        Me.BLOCO_DUPLADataGridView.DataSource = Me.BLOCO_DUPLABindingSource
        Me.BLOCO_DUPLADataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_DUPLADataGridView.Name = "BLOCO_DUPLADataGridView"
        Me.BLOCO_DUPLADataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_DUPLADataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn635
        '
        Me.DataGridViewTextBoxColumn635.DataPropertyName = "NOME"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn635.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn635.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn635.Name = "DataGridViewTextBoxColumn635"
        Me.DataGridViewTextBoxColumn635.Width = 131
        '
        'E
        '
        Me.E.DataPropertyName = "E"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.E.DefaultCellStyle = DataGridViewCellStyle54
        Me.E.HeaderText = "E (m)"
        Me.E.Name = "E"
        Me.E.Width = 132
        '
        'DataGridViewTextBoxColumn640
        '
        Me.DataGridViewTextBoxColumn640.DataPropertyName = "LARGURA"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn640.DefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewTextBoxColumn640.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn640.Name = "DataGridViewTextBoxColumn640"
        Me.DataGridViewTextBoxColumn640.Width = 131
        '
        'DataGridViewTextBoxColumn641
        '
        Me.DataGridViewTextBoxColumn641.DataPropertyName = "ALTURA"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn641.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridViewTextBoxColumn641.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn641.Name = "DataGridViewTextBoxColumn641"
        Me.DataGridViewTextBoxColumn641.Width = 132
        '
        'DataGridViewTextBoxColumn642
        '
        Me.DataGridViewTextBoxColumn642.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn642.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn642.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn642.Name = "DataGridViewTextBoxColumn642"
        Me.DataGridViewTextBoxColumn642.Width = 131
        '
        'BLOCO_DUPLABindingSource
        '
        Me.BLOCO_DUPLABindingSource.DataMember = "BLOCO_DUPLA"
        Me.BLOCO_DUPLABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'BL_9_EST
        '
        Me.BL_9_EST.Controls.Add(Me.Btn_Al_9Est)
        Me.BL_9_EST.Controls.Add(Me.Label70)
        Me.BL_9_EST.Controls.Add(Me.Label108)
        Me.BL_9_EST.Controls.Add(Me.Label121)
        Me.BL_9_EST.Controls.Add(Me.Label122)
        Me.BL_9_EST.Controls.Add(Me.Label123)
        Me.BL_9_EST.Controls.Add(Me.Label124)
        Me.BL_9_EST.Controls.Add(Me.Label125)
        Me.BL_9_EST.Controls.Add(Me.Label126)
        Me.BL_9_EST.Controls.Add(Me.Label127)
        Me.BL_9_EST.Controls.Add(Me.Label60)
        Me.BL_9_EST.Controls.Add(Me.PictureBox13)
        Me.BL_9_EST.Controls.Add(Me.Btn_BL9)
        Me.BL_9_EST.Controls.Add(Me.BLOCO_9DataGridView)
        Me.BL_9_EST.Location = New System.Drawing.Point(4, 22)
        Me.BL_9_EST.Name = "BL_9_EST"
        Me.BL_9_EST.Size = New System.Drawing.Size(1338, 657)
        Me.BL_9_EST.TabIndex = 9
        Me.BL_9_EST.Text = "Com 9 Estacas"
        Me.BL_9_EST.UseVisualStyleBackColor = True
        '
        'Btn_Al_9Est
        '
        Me.Btn_Al_9Est.Location = New System.Drawing.Point(20, 345)
        Me.Btn_Al_9Est.Name = "Btn_Al_9Est"
        Me.Btn_Al_9Est.Size = New System.Drawing.Size(135, 28)
        Me.Btn_Al_9Est.TabIndex = 30
        Me.Btn_Al_9Est.Text = "Apagar Linha"
        Me.Btn_Al_9Est.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(1119, 148)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(14, 13)
        Me.Label70.TabIndex = 29
        Me.Label70.Text = "E"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(1004, 220)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(14, 13)
        Me.Label108.TabIndex = 28
        Me.Label108.Text = "E"
        '
        'Label121
        '
        Me.Label121.AutoEllipsis = True
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(1041, 47)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(21, 13)
        Me.Label121.TabIndex = 27
        Me.Label121.Text = "Mx"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(1048, 220)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(14, 13)
        Me.Label122.TabIndex = 26
        Me.Label122.Text = "E"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(1119, 101)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(14, 13)
        Me.Label123.TabIndex = 25
        Me.Label123.Text = "E"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(1118, 307)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(15, 13)
        Me.Label124.TabIndex = 24
        Me.Label124.Text = "H"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(932, 121)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(13, 13)
        Me.Label125.TabIndex = 23
        Me.Label125.Text = "L"
        '
        'Label126
        '
        Me.Label126.AutoEllipsis = True
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(1048, 112)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(21, 13)
        Me.Label126.TabIndex = 22
        Me.Label126.Text = "My"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(992, 38)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(14, 13)
        Me.Label127.TabIndex = 21
        Me.Label127.Text = "C"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(838, 25)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(128, 13)
        Me.Label60.TabIndex = 6
        Me.Label60.Text = "Representação do Bloco:"
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(835, 20)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(400, 365)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 5
        Me.PictureBox13.TabStop = False
        '
        'Btn_BL9
        '
        Me.Btn_BL9.Location = New System.Drawing.Point(585, 345)
        Me.Btn_BL9.Name = "Btn_BL9"
        Me.Btn_BL9.Size = New System.Drawing.Size(135, 28)
        Me.Btn_BL9.TabIndex = 3
        Me.Btn_BL9.Text = "Adicionar Linha"
        Me.Btn_BL9.UseVisualStyleBackColor = True
        '
        'BLOCO_9DataGridView
        '
        Me.BLOCO_9DataGridView.AllowUserToAddRows = False
        Me.BLOCO_9DataGridView.AutoGenerateColumns = False
        Me.BLOCO_9DataGridView.BackgroundColor = System.Drawing.Color.Ivory
        Me.BLOCO_9DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BLOCO_9DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn633, Me.DataGridViewTextBoxColumn634})
        Me.BLOCO_9DataGridView.DataSource = Me.BLOCO_9BindingSource
        Me.BLOCO_9DataGridView.Location = New System.Drawing.Point(20, 20)
        Me.BLOCO_9DataGridView.Name = "BLOCO_9DataGridView"
        Me.BLOCO_9DataGridView.Size = New System.Drawing.Size(700, 300)
        Me.BLOCO_9DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "NOME"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn116.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn116.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Width = 131
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "E"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn117.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn117.HeaderText = "E (m)"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.Width = 132
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "LARGURA"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn118.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewTextBoxColumn118.HeaderText = "L (m)"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Width = 131
        '
        'DataGridViewTextBoxColumn633
        '
        Me.DataGridViewTextBoxColumn633.DataPropertyName = "ALTURA"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn633.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn633.HeaderText = "H (m)"
        Me.DataGridViewTextBoxColumn633.Name = "DataGridViewTextBoxColumn633"
        Me.DataGridViewTextBoxColumn633.Width = 132
        '
        'DataGridViewTextBoxColumn634
        '
        Me.DataGridViewTextBoxColumn634.DataPropertyName = "COMPRIMENTO"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn634.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewTextBoxColumn634.HeaderText = "C (m)"
        Me.DataGridViewTextBoxColumn634.Name = "DataGridViewTextBoxColumn634"
        Me.DataGridViewTextBoxColumn634.Width = 131
        '
        'BLOCO_9BindingSource
        '
        Me.BLOCO_9BindingSource.DataMember = "BLOCO_9"
        Me.BLOCO_9BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'COEFICIENTE_SEGURANCADataGridView
        '
        Me.COEFICIENTE_SEGURANCADataGridView.AllowUserToAddRows = False
        Me.COEFICIENTE_SEGURANCADataGridView.AllowUserToResizeColumns = False
        Me.COEFICIENTE_SEGURANCADataGridView.AllowUserToResizeRows = False
        Me.COEFICIENTE_SEGURANCADataGridView.AutoGenerateColumns = False
        Me.COEFICIENTE_SEGURANCADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COEFICIENTE_SEGURANCADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ROTULODataGridViewTextBoxColumn1, Me.GAMADataGridViewTextBoxColumn1, Me.FCKDataGridViewTextBoxColumn1, Me.GAMAAÇODataGridViewTextBoxColumn1, Me.AREADEAÇODataGridViewTextBoxColumn1})
        Me.COEFICIENTE_SEGURANCADataGridView.DataSource = Me.COEFICIENTE_SEGURANCABindingSource
        Me.COEFICIENTE_SEGURANCADataGridView.Location = New System.Drawing.Point(30, 16)
        Me.COEFICIENTE_SEGURANCADataGridView.Name = "COEFICIENTE_SEGURANCADataGridView"
        Me.COEFICIENTE_SEGURANCADataGridView.RowHeadersVisible = False
        Me.COEFICIENTE_SEGURANCADataGridView.Size = New System.Drawing.Size(623, 196)
        Me.COEFICIENTE_SEGURANCADataGridView.TabIndex = 0
        '
        'ROTULODataGridViewTextBoxColumn1
        '
        Me.ROTULODataGridViewTextBoxColumn1.DataPropertyName = "ROTULO"
        Me.ROTULODataGridViewTextBoxColumn1.HeaderText = "Rótulo"
        Me.ROTULODataGridViewTextBoxColumn1.Name = "ROTULODataGridViewTextBoxColumn1"
        '
        'GAMADataGridViewTextBoxColumn1
        '
        Me.GAMADataGridViewTextBoxColumn1.DataPropertyName = "GAMA"
        Me.GAMADataGridViewTextBoxColumn1.HeaderText = "Coeficiente de minoração do cocreto"
        Me.GAMADataGridViewTextBoxColumn1.Name = "GAMADataGridViewTextBoxColumn1"
        Me.GAMADataGridViewTextBoxColumn1.Width = 150
        '
        'FCKDataGridViewTextBoxColumn1
        '
        Me.FCKDataGridViewTextBoxColumn1.DataPropertyName = "FCK"
        Me.FCKDataGridViewTextBoxColumn1.HeaderText = "fck (Mpa)"
        Me.FCKDataGridViewTextBoxColumn1.Name = "FCKDataGridViewTextBoxColumn1"
        '
        'GAMAAÇODataGridViewTextBoxColumn1
        '
        Me.GAMAAÇODataGridViewTextBoxColumn1.DataPropertyName = "GAMA AÇO"
        Me.GAMAAÇODataGridViewTextBoxColumn1.HeaderText = "Coeficiente de minoração da resistência do aço"
        Me.GAMAAÇODataGridViewTextBoxColumn1.Name = "GAMAAÇODataGridViewTextBoxColumn1"
        Me.GAMAAÇODataGridViewTextBoxColumn1.Width = 160
        '
        'AREADEAÇODataGridViewTextBoxColumn1
        '
        Me.AREADEAÇODataGridViewTextBoxColumn1.DataPropertyName = "AREA DE AÇO"
        Me.AREADEAÇODataGridViewTextBoxColumn1.HeaderText = "Armadura (%)"
        Me.AREADEAÇODataGridViewTextBoxColumn1.Name = "AREADEAÇODataGridViewTextBoxColumn1"
        '
        'COEFICIENTE_SEGURANCABindingSource
        '
        Me.COEFICIENTE_SEGURANCABindingSource.DataMember = "COEFICIENTE_SEGURANCA"
        Me.COEFICIENTE_SEGURANCABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'tab_parametros
        '
        Me.tab_parametros.Controls.Add(Me.Btn_al_solo)
        Me.tab_parametros.Controls.Add(Me.Btn_adl_solo)
        Me.tab_parametros.Controls.Add(Me.Btn_Recuperar_Dados_Padrao)
        Me.tab_parametros.Controls.Add(Me.DEFINICOESDataGridView)
        Me.tab_parametros.Controls.Add(Me.COEFICIENTESDataGridView)
        Me.tab_parametros.Controls.Add(Me.COEFICIENTE_SEGURANCADataGridView)
        Me.tab_parametros.Location = New System.Drawing.Point(4, 22)
        Me.tab_parametros.Name = "tab_parametros"
        Me.tab_parametros.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_parametros.Size = New System.Drawing.Size(1346, 683)
        Me.tab_parametros.TabIndex = 5
        Me.tab_parametros.Text = "Parâmetros"
        Me.tab_parametros.UseVisualStyleBackColor = True
        '
        'Btn_al_solo
        '
        Me.Btn_al_solo.Location = New System.Drawing.Point(1012, 455)
        Me.Btn_al_solo.Name = "Btn_al_solo"
        Me.Btn_al_solo.Size = New System.Drawing.Size(130, 23)
        Me.Btn_al_solo.TabIndex = 5
        Me.Btn_al_solo.Text = "Apagar Linha"
        Me.Btn_al_solo.UseVisualStyleBackColor = True
        '
        'Btn_adl_solo
        '
        Me.Btn_adl_solo.Location = New System.Drawing.Point(1012, 426)
        Me.Btn_adl_solo.Name = "Btn_adl_solo"
        Me.Btn_adl_solo.Size = New System.Drawing.Size(130, 23)
        Me.Btn_adl_solo.TabIndex = 4
        Me.Btn_adl_solo.Text = "Adicionar Linha"
        Me.Btn_adl_solo.UseVisualStyleBackColor = True
        '
        'Btn_Recuperar_Dados_Padrao
        '
        Me.Btn_Recuperar_Dados_Padrao.Location = New System.Drawing.Point(1012, 16)
        Me.Btn_Recuperar_Dados_Padrao.Name = "Btn_Recuperar_Dados_Padrao"
        Me.Btn_Recuperar_Dados_Padrao.Size = New System.Drawing.Size(130, 31)
        Me.Btn_Recuperar_Dados_Padrao.TabIndex = 3
        Me.Btn_Recuperar_Dados_Padrao.Text = "Recuperar Dados Padrão"
        Me.Btn_Recuperar_Dados_Padrao.UseVisualStyleBackColor = True
        '
        'DEFINICOESDataGridView
        '
        Me.DEFINICOESDataGridView.AllowUserToAddRows = False
        Me.DEFINICOESDataGridView.AllowUserToResizeColumns = False
        Me.DEFINICOESDataGridView.AllowUserToResizeRows = False
        Me.DEFINICOESDataGridView.AutoGenerateColumns = False
        Me.DEFINICOESDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DEFINICOESDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn380})
        Me.DEFINICOESDataGridView.DataSource = Me.DEFINICOESBindingSource
        Me.DEFINICOESDataGridView.Location = New System.Drawing.Point(829, 16)
        Me.DEFINICOESDataGridView.Name = "DEFINICOESDataGridView"
        Me.DEFINICOESDataGridView.RowHeadersVisible = False
        Me.DEFINICOESDataGridView.Size = New System.Drawing.Size(167, 196)
        Me.DEFINICOESDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn380
        '
        Me.DataGridViewTextBoxColumn380.DataPropertyName = "CUSTO_MAT"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn380.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn380.HeaderText = "Custo do Concreto por m³ (R$)"
        Me.DataGridViewTextBoxColumn380.Name = "DataGridViewTextBoxColumn380"
        Me.DataGridViewTextBoxColumn380.Width = 150
        '
        'DEFINICOESBindingSource
        '
        Me.DEFINICOESBindingSource.DataMember = "DEFINICOES"
        Me.DEFINICOESBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'COEFICIENTESDataGridView
        '
        Me.COEFICIENTESDataGridView.AllowUserToAddRows = False
        Me.COEFICIENTESDataGridView.AllowUserToResizeColumns = False
        Me.COEFICIENTESDataGridView.AllowUserToResizeRows = False
        Me.COEFICIENTESDataGridView.AutoGenerateColumns = False
        Me.COEFICIENTESDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.COEFICIENTESDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn237, Me.DataGridViewTextBoxColumn238, Me.DataGridViewTextBoxColumn239, Me.DataGridViewTextBoxColumn240, Me.DataGridViewTextBoxColumn241, Me.DataGridViewTextBoxColumn242, Me.DataGridViewTextBoxColumn243, Me.DataGridViewTextBoxColumn244, Me.DataGridViewTextBoxColumn245, Me.DataGridViewTextBoxColumn246, Me.DataGridViewTextBoxColumn247, Me.DataGridViewTextBoxColumn248, Me.DataGridViewTextBoxColumn249, Me.DataGridViewTextBoxColumn250, Me.DataGridViewTextBoxColumn251, Me.DataGridViewTextBoxColumn252, Me.DataGridViewTextBoxColumn253, Me.DataGridViewTextBoxColumn254, Me.DataGridViewTextBoxColumn255, Me.DataGridViewTextBoxColumn368, Me.DataGridViewTextBoxColumn369, Me.DataGridViewTextBoxColumn370})
        Me.COEFICIENTESDataGridView.DataSource = Me.COEFICIENTESBindingSource
        Me.COEFICIENTESDataGridView.Location = New System.Drawing.Point(30, 253)
        Me.COEFICIENTESDataGridView.Name = "COEFICIENTESDataGridView"
        Me.COEFICIENTESDataGridView.RowHeadersVisible = False
        Me.COEFICIENTESDataGridView.Size = New System.Drawing.Size(1112, 147)
        Me.COEFICIENTESDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn237
        '
        Me.DataGridViewTextBoxColumn237.DataPropertyName = "SOLO"
        Me.DataGridViewTextBoxColumn237.HeaderText = "Solo"
        Me.DataGridViewTextBoxColumn237.Name = "DataGridViewTextBoxColumn237"
        '
        'DataGridViewTextBoxColumn238
        '
        Me.DataGridViewTextBoxColumn238.DataPropertyName = "BROCA"
        Me.DataGridViewTextBoxColumn238.HeaderText = "Alfa (Broca)"
        Me.DataGridViewTextBoxColumn238.Name = "DataGridViewTextBoxColumn238"
        '
        'DataGridViewTextBoxColumn239
        '
        Me.DataGridViewTextBoxColumn239.DataPropertyName = "BROCA1"
        Me.DataGridViewTextBoxColumn239.HeaderText = "Beta (Broca)"
        Me.DataGridViewTextBoxColumn239.Name = "DataGridViewTextBoxColumn239"
        '
        'DataGridViewTextBoxColumn240
        '
        Me.DataGridViewTextBoxColumn240.DataPropertyName = "BROCA2"
        Me.DataGridViewTextBoxColumn240.HeaderText = "K (Broca)"
        Me.DataGridViewTextBoxColumn240.Name = "DataGridViewTextBoxColumn240"
        '
        'DataGridViewTextBoxColumn241
        '
        Me.DataGridViewTextBoxColumn241.DataPropertyName = "HELICE"
        Me.DataGridViewTextBoxColumn241.HeaderText = "Alfa (Hélice)"
        Me.DataGridViewTextBoxColumn241.Name = "DataGridViewTextBoxColumn241"
        '
        'DataGridViewTextBoxColumn242
        '
        Me.DataGridViewTextBoxColumn242.DataPropertyName = "HELICE1"
        Me.DataGridViewTextBoxColumn242.HeaderText = "Beta (Hélice)"
        Me.DataGridViewTextBoxColumn242.Name = "DataGridViewTextBoxColumn242"
        '
        'DataGridViewTextBoxColumn243
        '
        Me.DataGridViewTextBoxColumn243.DataPropertyName = "HELICE2"
        Me.DataGridViewTextBoxColumn243.HeaderText = "K (Hélice)"
        Me.DataGridViewTextBoxColumn243.Name = "DataGridViewTextBoxColumn243"
        '
        'DataGridViewTextBoxColumn244
        '
        Me.DataGridViewTextBoxColumn244.DataPropertyName = "QUADRADA"
        Me.DataGridViewTextBoxColumn244.HeaderText = "Alfa (Quadrada)"
        Me.DataGridViewTextBoxColumn244.Name = "DataGridViewTextBoxColumn244"
        '
        'DataGridViewTextBoxColumn245
        '
        Me.DataGridViewTextBoxColumn245.DataPropertyName = "QUADRADA1"
        Me.DataGridViewTextBoxColumn245.HeaderText = "Beta (Quadrada)"
        Me.DataGridViewTextBoxColumn245.Name = "DataGridViewTextBoxColumn245"
        '
        'DataGridViewTextBoxColumn246
        '
        Me.DataGridViewTextBoxColumn246.DataPropertyName = "QUADRADA2"
        Me.DataGridViewTextBoxColumn246.HeaderText = "K (Quadrada)"
        Me.DataGridViewTextBoxColumn246.Name = "DataGridViewTextBoxColumn246"
        '
        'DataGridViewTextBoxColumn247
        '
        Me.DataGridViewTextBoxColumn247.DataPropertyName = "VAZADA"
        Me.DataGridViewTextBoxColumn247.HeaderText = "Alfa (Vazada)"
        Me.DataGridViewTextBoxColumn247.Name = "DataGridViewTextBoxColumn247"
        '
        'DataGridViewTextBoxColumn248
        '
        Me.DataGridViewTextBoxColumn248.DataPropertyName = "VAZADA1"
        Me.DataGridViewTextBoxColumn248.HeaderText = "Beta (Vazada)"
        Me.DataGridViewTextBoxColumn248.Name = "DataGridViewTextBoxColumn248"
        '
        'DataGridViewTextBoxColumn249
        '
        Me.DataGridViewTextBoxColumn249.DataPropertyName = "VAZADA2"
        Me.DataGridViewTextBoxColumn249.HeaderText = "K (Vazada)"
        Me.DataGridViewTextBoxColumn249.Name = "DataGridViewTextBoxColumn249"
        '
        'DataGridViewTextBoxColumn250
        '
        Me.DataGridViewTextBoxColumn250.DataPropertyName = "RAIZ"
        Me.DataGridViewTextBoxColumn250.HeaderText = "Alfa (Raiz)"
        Me.DataGridViewTextBoxColumn250.Name = "DataGridViewTextBoxColumn250"
        '
        'DataGridViewTextBoxColumn251
        '
        Me.DataGridViewTextBoxColumn251.DataPropertyName = "RAIZ1"
        Me.DataGridViewTextBoxColumn251.HeaderText = "Beta (Raiz)"
        Me.DataGridViewTextBoxColumn251.Name = "DataGridViewTextBoxColumn251"
        '
        'DataGridViewTextBoxColumn252
        '
        Me.DataGridViewTextBoxColumn252.DataPropertyName = "RAIZ2"
        Me.DataGridViewTextBoxColumn252.HeaderText = "K (Raiz)"
        Me.DataGridViewTextBoxColumn252.Name = "DataGridViewTextBoxColumn252"
        '
        'DataGridViewTextBoxColumn253
        '
        Me.DataGridViewTextBoxColumn253.DataPropertyName = "LAMA"
        Me.DataGridViewTextBoxColumn253.HeaderText = "Alfa (Lama)"
        Me.DataGridViewTextBoxColumn253.Name = "DataGridViewTextBoxColumn253"
        '
        'DataGridViewTextBoxColumn254
        '
        Me.DataGridViewTextBoxColumn254.DataPropertyName = "LAMA1"
        Me.DataGridViewTextBoxColumn254.HeaderText = "Beta (Lama)"
        Me.DataGridViewTextBoxColumn254.Name = "DataGridViewTextBoxColumn254"
        '
        'DataGridViewTextBoxColumn255
        '
        Me.DataGridViewTextBoxColumn255.DataPropertyName = "LAMA2"
        Me.DataGridViewTextBoxColumn255.HeaderText = "K (Lama)"
        Me.DataGridViewTextBoxColumn255.Name = "DataGridViewTextBoxColumn255"
        '
        'DataGridViewTextBoxColumn368
        '
        Me.DataGridViewTextBoxColumn368.DataPropertyName = "MICRO"
        Me.DataGridViewTextBoxColumn368.HeaderText = "Alfa (Microestaca)"
        Me.DataGridViewTextBoxColumn368.Name = "DataGridViewTextBoxColumn368"
        '
        'DataGridViewTextBoxColumn369
        '
        Me.DataGridViewTextBoxColumn369.DataPropertyName = "MICRO1"
        Me.DataGridViewTextBoxColumn369.HeaderText = "Beta (Microestaca)"
        Me.DataGridViewTextBoxColumn369.Name = "DataGridViewTextBoxColumn369"
        '
        'DataGridViewTextBoxColumn370
        '
        Me.DataGridViewTextBoxColumn370.DataPropertyName = "MICRO2"
        Me.DataGridViewTextBoxColumn370.HeaderText = "K (Microestaca)"
        Me.DataGridViewTextBoxColumn370.Name = "DataGridViewTextBoxColumn370"
        '
        'COEFICIENTESBindingSource
        '
        Me.COEFICIENTESBindingSource.DataMember = "COEFICIENTES"
        Me.COEFICIENTESBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Furo_01
        '
        Me.Furo_01.Controls.Add(Me.Apaga1)
        Me.Furo_01.Controls.Add(Me.Label29)
        Me.Furo_01.Controls.Add(Me.FURO_01DataGridView)
        Me.Furo_01.Controls.Add(Me.Txt_Limite_F01)
        Me.Furo_01.Controls.Add(Me.Btn_Furo1)
        Me.Furo_01.Location = New System.Drawing.Point(4, 22)
        Me.Furo_01.Name = "Furo_01"
        Me.Furo_01.Padding = New System.Windows.Forms.Padding(3)
        Me.Furo_01.Size = New System.Drawing.Size(1332, 651)
        Me.Furo_01.TabIndex = 0
        Me.Furo_01.Text = "Furo 01"
        Me.Furo_01.UseVisualStyleBackColor = True
        '
        'Apaga1
        '
        Me.Apaga1.Location = New System.Drawing.Point(30, 52)
        Me.Apaga1.Name = "Apaga1"
        Me.Apaga1.Size = New System.Drawing.Size(398, 23)
        Me.Apaga1.TabIndex = 24
        Me.Apaga1.Text = "Apagar todas as linhas"
        Me.Apaga1.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(27, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 13)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Limite de Sondagem:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FURO_01DataGridView
        '
        Me.FURO_01DataGridView.AllowUserToAddRows = False
        Me.FURO_01DataGridView.AllowUserToResizeRows = False
        Me.FURO_01DataGridView.AutoGenerateColumns = False
        Me.FURO_01DataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.FURO_01DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FURO_01DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PROFUNDIDADE, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.FURO_01DataGridView.DataSource = Me.FURO_01BindingSource
        Me.FURO_01DataGridView.Location = New System.Drawing.Point(30, 88)
        Me.FURO_01DataGridView.Name = "FURO_01DataGridView"
        Me.FURO_01DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FURO_01DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle64
        Me.FURO_01DataGridView.Size = New System.Drawing.Size(398, 366)
        Me.FURO_01DataGridView.TabIndex = 2
        '
        'PROFUNDIDADE
        '
        Me.PROFUNDIDADE.DataPropertyName = "PROFUNDIDADE"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PROFUNDIDADE.DefaultCellStyle = DataGridViewCellStyle65
        Me.PROFUNDIDADE.FillWeight = 121.8274!
        Me.PROFUNDIDADE.HeaderText = "Profundidade (m)"
        Me.PROFUNDIDADE.MaxInputLength = 2
        Me.PROFUNDIDADE.Name = "PROFUNDIDADE"
        Me.PROFUNDIDADE.Width = 113
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "NIVEL_AGUA"
        Me.DataGridViewTextBoxColumn21.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn21.FillWeight = 66.0584!
        Me.DataGridViewTextBoxColumn21.HeaderText = "Nível da água"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "NSPT"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn23.FillWeight = 83.97505!
        Me.DataGridViewTextBoxColumn23.HeaderText = "NSPT"
        Me.DataGridViewTextBoxColumn23.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 55
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "TIPO DE SOLO"
        Me.DataGridViewTextBoxColumn24.DataSource = Me.COEFICIENTESBindingSource
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn24.DisplayMember = "SOLO"
        Me.DataGridViewTextBoxColumn24.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewTextBoxColumn24.FillWeight = 128.1392!
        Me.DataGridViewTextBoxColumn24.HeaderText = "Tipo de Solo"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn24.Width = 130
        '
        'FURO_01BindingSource
        '
        Me.FURO_01BindingSource.DataMember = "FURO_01"
        Me.FURO_01BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Txt_Limite_F01
        '
        Me.Txt_Limite_F01.Location = New System.Drawing.Point(151, 23)
        Me.Txt_Limite_F01.MaxLength = 2
        Me.Txt_Limite_F01.Name = "Txt_Limite_F01"
        Me.Txt_Limite_F01.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Limite_F01.TabIndex = 2
        Me.Txt_Limite_F01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Furo1
        '
        Me.Btn_Furo1.Location = New System.Drawing.Point(317, 20)
        Me.Btn_Furo1.Name = "Btn_Furo1"
        Me.Btn_Furo1.Size = New System.Drawing.Size(111, 23)
        Me.Btn_Furo1.TabIndex = 1
        Me.Btn_Furo1.Text = "Alterar"
        Me.Btn_Furo1.UseVisualStyleBackColor = True
        '
        'TAB_GERAL
        '
        Me.TAB_GERAL.Controls.Add(Me.tab_obra)
        Me.TAB_GERAL.Controls.Add(Me.tab_furos_sondagem)
        Me.TAB_GERAL.Controls.Add(Me.tab_prop_estac)
        Me.TAB_GERAL.Controls.Add(Me.tab_def_blocos)
        Me.TAB_GERAL.Controls.Add(Me.tab_resultados)
        Me.TAB_GERAL.Controls.Add(Me.tab_parametros)
        Me.TAB_GERAL.Controls.Add(Me.tab_dimen)
        Me.TAB_GERAL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAB_GERAL.Location = New System.Drawing.Point(0, 24)
        Me.TAB_GERAL.Name = "TAB_GERAL"
        Me.TAB_GERAL.SelectedIndex = 0
        Me.TAB_GERAL.Size = New System.Drawing.Size(1354, 709)
        Me.TAB_GERAL.TabIndex = 8
        '
        'tab_obra
        '
        Me.tab_obra.Controls.Add(Me.MaskedTextBox1)
        Me.tab_obra.Controls.Add(Label3)
        Me.tab_obra.Controls.Add(Me.CLIENTETextBox)
        Me.tab_obra.Controls.Add(Label4)
        Me.tab_obra.Controls.Add(Me.RUATextBox)
        Me.tab_obra.Controls.Add(Label26)
        Me.tab_obra.Controls.Add(Me.DATATextBox)
        Me.tab_obra.Controls.Add(Label27)
        Me.tab_obra.Controls.Add(Me.CIDADETextBox)
        Me.tab_obra.Controls.Add(Label2)
        Me.tab_obra.Controls.Add(Me.NºTextBox)
        Me.tab_obra.Controls.Add(Label6)
    End Sub


End Class
