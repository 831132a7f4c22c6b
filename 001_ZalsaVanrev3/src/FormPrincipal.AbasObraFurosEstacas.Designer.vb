Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrincipal))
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
        Me.tab_obra.Controls.Add(Me.ESTADOTextBox)
        Me.tab_obra.Location = New System.Drawing.Point(4, 22)
        Me.tab_obra.Name = "tab_obra"
        Me.tab_obra.Size = New System.Drawing.Size(1346, 683)
        Me.tab_obra.TabIndex = 7
        Me.tab_obra.Text = "Identificação da Obra"
        Me.tab_obra.UseVisualStyleBackColor = True
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DADOS_OBRABindingSource1, "DATA", True))
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.DADOS_OBRABindingSource1, "DATA", True))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(86, 138)
        Me.MaskedTextBox1.Mask = "00/00/0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(79, 20)
        Me.MaskedTextBox1.TabIndex = 14
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'DADOS_OBRABindingSource1
        '
        Me.DADOS_OBRABindingSource1.DataMember = "DADOS_OBRA"
        Me.DADOS_OBRABindingSource1.DataSource = Me.BANCO_DE_DADOS
        '
        'CLIENTETextBox
        '
        Me.CLIENTETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DADOS_OBRABindingSource1, "CLIENTE", True))
        Me.CLIENTETextBox.Location = New System.Drawing.Point(86, 26)
        Me.CLIENTETextBox.Name = "CLIENTETextBox"
        Me.CLIENTETextBox.Size = New System.Drawing.Size(485, 20)
        Me.CLIENTETextBox.TabIndex = 1
        '
        'RUATextBox
        '
        Me.RUATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DADOS_OBRABindingSource1, "RUA", True))
        Me.RUATextBox.Location = New System.Drawing.Point(86, 63)
        Me.RUATextBox.Name = "RUATextBox"
        Me.RUATextBox.Size = New System.Drawing.Size(485, 20)
        Me.RUATextBox.TabIndex = 3
        '
        'DATATextBox
        '
        Me.DATATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DADOS_OBRABindingSource1, "DATA", True))
        Me.DATATextBox.Location = New System.Drawing.Point(86, 138)
        Me.DATATextBox.Name = "DATATextBox"
        Me.DATATextBox.Size = New System.Drawing.Size(79, 20)
        Me.DATATextBox.TabIndex = 7
        '
        'CIDADETextBox
        '
        Me.CIDADETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DADOS_OBRABindingSource1, "CIDADE", True))
        Me.CIDADETextBox.Location = New System.Drawing.Point(86, 99)
        Me.CIDADETextBox.Name = "CIDADETextBox"
        Me.CIDADETextBox.Size = New System.Drawing.Size(313, 20)
        Me.CIDADETextBox.TabIndex = 9
        '
        'NºTextBox
        '
        Me.NºTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DADOS_OBRABindingSource1, "Nº", True))
        Me.NºTextBox.Location = New System.Drawing.Point(623, 63)
        Me.NºTextBox.Name = "NºTextBox"
        Me.NºTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NºTextBox.TabIndex = 11
        '
        'ESTADOTextBox
        '
        Me.ESTADOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DADOS_OBRABindingSource1, "ESTADO", True))
        Me.ESTADOTextBox.Location = New System.Drawing.Point(471, 99)
        Me.ESTADOTextBox.Name = "ESTADOTextBox"
        Me.ESTADOTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ESTADOTextBox.TabIndex = 13
        '
        'tab_furos_sondagem
        '
        Me.tab_furos_sondagem.Controls.Add(Me.FUROS)
        Me.tab_furos_sondagem.Location = New System.Drawing.Point(4, 22)
        Me.tab_furos_sondagem.Name = "tab_furos_sondagem"
        Me.tab_furos_sondagem.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_furos_sondagem.Size = New System.Drawing.Size(1346, 683)
        Me.tab_furos_sondagem.TabIndex = 0
        Me.tab_furos_sondagem.Text = "Furos de Sondagem"
        Me.tab_furos_sondagem.UseVisualStyleBackColor = True
        '
        'FUROS
        '
        Me.FUROS.Controls.Add(Me.Furo_01)
        Me.FUROS.Controls.Add(Me.Furo_02)
        Me.FUROS.Controls.Add(Me.Furo_03)
        Me.FUROS.Controls.Add(Me.Furo_04)
        Me.FUROS.Controls.Add(Me.Furo_05)
        Me.FUROS.Controls.Add(Me.Furo_06)
        Me.FUROS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FUROS.Location = New System.Drawing.Point(3, 3)
        Me.FUROS.Name = "FUROS"
        Me.FUROS.SelectedIndex = 0
        Me.FUROS.Size = New System.Drawing.Size(1340, 677)
        Me.FUROS.TabIndex = 0
        '
        'Furo_02
        '
        Me.Furo_02.Controls.Add(Me.Apaga2)
        Me.Furo_02.Controls.Add(Me.Label26)
        Me.Furo_02.Controls.Add(Me.FURO_02DataGridView)
        Me.Furo_02.Controls.Add(Me.Txt_Limite_F02)
        Me.Furo_02.Controls.Add(Me.Btn_Furo2)
        Me.Furo_02.Location = New System.Drawing.Point(4, 22)
        Me.Furo_02.Name = "Furo_02"
        Me.Furo_02.Padding = New System.Windows.Forms.Padding(3)
        Me.Furo_02.Size = New System.Drawing.Size(1332, 651)
        Me.Furo_02.TabIndex = 1
        Me.Furo_02.Text = "Furo 02"
        Me.Furo_02.UseVisualStyleBackColor = True
        '
        'Apaga2
        '
        Me.Apaga2.Location = New System.Drawing.Point(30, 52)
        Me.Apaga2.Name = "Apaga2"
        Me.Apaga2.Size = New System.Drawing.Size(398, 23)
        Me.Apaga2.TabIndex = 24
        Me.Apaga2.Text = "Apagar todas as linhas"
        Me.Apaga2.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(27, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 13)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "Limite de Sondagem:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FURO_02DataGridView
        '
        Me.FURO_02DataGridView.AllowUserToAddRows = False
        Me.FURO_02DataGridView.AllowUserToResizeRows = False
        Me.FURO_02DataGridView.AutoGenerateColumns = False
        Me.FURO_02DataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.FURO_02DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FURO_02DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewComboBoxColumn1})
        Me.FURO_02DataGridView.DataSource = Me.FURO_02BindingSource
        Me.FURO_02DataGridView.Location = New System.Drawing.Point(30, 88)
        Me.FURO_02DataGridView.Name = "FURO_02DataGridView"
        Me.FURO_02DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FURO_02DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.FURO_02DataGridView.Size = New System.Drawing.Size(398, 366)
        Me.FURO_02DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "PROFUNDIDADE"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn1.FillWeight = 121.8274!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Profundidade (m)"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 113
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "NIVEL_AGUA"
        Me.DataGridViewCheckBoxColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewCheckBoxColumn1.FillWeight = 66.0584!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Nível da água"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NSPT"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn2.FillWeight = 83.97505!
        Me.DataGridViewTextBoxColumn2.HeaderText = "NSPT"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 55
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "TIPO DE SOLO"
        Me.DataGridViewComboBoxColumn1.DataSource = Me.COEFICIENTESBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewComboBoxColumn1.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewComboBoxColumn1.DisplayMember = "SOLO"
        Me.DataGridViewComboBoxColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn1.FillWeight = 128.1392!
        Me.DataGridViewComboBoxColumn1.HeaderText = "Tipo de Solo"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn1.Width = 130
        '
        'FURO_02BindingSource
        '
        Me.FURO_02BindingSource.DataMember = "FURO_02"
        Me.FURO_02BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Txt_Limite_F02
        '
        Me.Txt_Limite_F02.Location = New System.Drawing.Point(151, 23)
        Me.Txt_Limite_F02.MaxLength = 2
        Me.Txt_Limite_F02.Name = "Txt_Limite_F02"
        Me.Txt_Limite_F02.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Limite_F02.TabIndex = 2
        Me.Txt_Limite_F02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Furo2
        '
        Me.Btn_Furo2.Location = New System.Drawing.Point(317, 20)
        Me.Btn_Furo2.Name = "Btn_Furo2"
        Me.Btn_Furo2.Size = New System.Drawing.Size(111, 23)
        Me.Btn_Furo2.TabIndex = 1
        Me.Btn_Furo2.Text = "Alterar"
        Me.Btn_Furo2.UseVisualStyleBackColor = True
        '
        'Furo_03
        '
        Me.Furo_03.Controls.Add(Me.Apaga3)
        Me.Furo_03.Controls.Add(Me.Label27)
        Me.Furo_03.Controls.Add(Me.FURO_03DataGridView)
        Me.Furo_03.Controls.Add(Me.Txt_Limite_F03)
        Me.Furo_03.Controls.Add(Me.Btn_Furo3)
        Me.Furo_03.Location = New System.Drawing.Point(4, 22)
        Me.Furo_03.Name = "Furo_03"
        Me.Furo_03.Padding = New System.Windows.Forms.Padding(3)
        Me.Furo_03.Size = New System.Drawing.Size(1332, 651)
        Me.Furo_03.TabIndex = 2
        Me.Furo_03.Text = "Furo 03"
        Me.Furo_03.UseVisualStyleBackColor = True
        '
        'Apaga3
        '
        Me.Apaga3.Location = New System.Drawing.Point(30, 52)
        Me.Apaga3.Name = "Apaga3"
        Me.Apaga3.Size = New System.Drawing.Size(398, 23)
        Me.Apaga3.TabIndex = 24
        Me.Apaga3.Text = "Apagar todas as linhas"
        Me.Apaga3.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(27, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 13)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "Limite de Sondagem:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FURO_03DataGridView
        '
        Me.FURO_03DataGridView.AllowUserToAddRows = False
        Me.FURO_03DataGridView.AllowUserToResizeRows = False
        Me.FURO_03DataGridView.AutoGenerateColumns = False
        Me.FURO_03DataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.FURO_03DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FURO_03DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewComboBoxColumn2})
        Me.FURO_03DataGridView.DataSource = Me.FURO_03BindingSource
        Me.FURO_03DataGridView.Location = New System.Drawing.Point(30, 88)
        Me.FURO_03DataGridView.Name = "FURO_03DataGridView"
        Me.FURO_03DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FURO_03DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.FURO_03DataGridView.Size = New System.Drawing.Size(398, 366)
        Me.FURO_03DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PROFUNDIDADE"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn3.FillWeight = 121.8274!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Profundidade (m)"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 113
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "NIVEL_AGUA"
        Me.DataGridViewCheckBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewCheckBoxColumn2.FillWeight = 66.0584!
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Nível da água"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "NSPT"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn4.FillWeight = 83.97505!
        Me.DataGridViewTextBoxColumn4.HeaderText = "NSPT"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 55
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.DataPropertyName = "TIPO DE SOLO"
        Me.DataGridViewComboBoxColumn2.DataSource = Me.COEFICIENTESBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewComboBoxColumn2.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewComboBoxColumn2.DisplayMember = "SOLO"
        Me.DataGridViewComboBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn2.FillWeight = 128.1392!
        Me.DataGridViewComboBoxColumn2.HeaderText = "Tipo de Solo"
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn2.Width = 130
        '
        'FURO_03BindingSource
        '
        Me.FURO_03BindingSource.DataMember = "FURO_03"
        Me.FURO_03BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Txt_Limite_F03
        '
        Me.Txt_Limite_F03.Location = New System.Drawing.Point(151, 23)
        Me.Txt_Limite_F03.MaxLength = 2
        Me.Txt_Limite_F03.Name = "Txt_Limite_F03"
        Me.Txt_Limite_F03.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Limite_F03.TabIndex = 2
        Me.Txt_Limite_F03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Furo3
        '
        Me.Btn_Furo3.Location = New System.Drawing.Point(317, 20)
        Me.Btn_Furo3.Name = "Btn_Furo3"
        Me.Btn_Furo3.Size = New System.Drawing.Size(111, 23)
        Me.Btn_Furo3.TabIndex = 1
        Me.Btn_Furo3.Text = "Alterar"
        Me.Btn_Furo3.UseVisualStyleBackColor = True
        '
        'Furo_04
        '
        Me.Furo_04.Controls.Add(Me.Apaga4)
        Me.Furo_04.Controls.Add(Me.Label28)
        Me.Furo_04.Controls.Add(Me.FURO_04DataGridView)
        Me.Furo_04.Controls.Add(Me.Txt_Limite_F04)
        Me.Furo_04.Controls.Add(Me.Btn_Furo4)
        Me.Furo_04.Location = New System.Drawing.Point(4, 22)
        Me.Furo_04.Name = "Furo_04"
        Me.Furo_04.Padding = New System.Windows.Forms.Padding(3)
        Me.Furo_04.Size = New System.Drawing.Size(1332, 651)
        Me.Furo_04.TabIndex = 3
        Me.Furo_04.Text = "Furo 04"
        Me.Furo_04.UseVisualStyleBackColor = True
        '
        'Apaga4
        '
        Me.Apaga4.Location = New System.Drawing.Point(30, 52)
        Me.Apaga4.Name = "Apaga4"
        Me.Apaga4.Size = New System.Drawing.Size(398, 23)
        Me.Apaga4.TabIndex = 24
        Me.Apaga4.Text = "Apagar todas as linhas"
        Me.Apaga4.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(27, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 13)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "Limite de Sondagem:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FURO_04DataGridView
        '
        Me.FURO_04DataGridView.AllowUserToAddRows = False
        Me.FURO_04DataGridView.AllowUserToResizeRows = False
        Me.FURO_04DataGridView.AutoGenerateColumns = False
        Me.FURO_04DataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.FURO_04DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FURO_04DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewComboBoxColumn3})
        Me.FURO_04DataGridView.DataSource = Me.FURO_04BindingSource
        Me.FURO_04DataGridView.Location = New System.Drawing.Point(30, 88)
        Me.FURO_04DataGridView.Name = "FURO_04DataGridView"
        Me.FURO_04DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FURO_04DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.FURO_04DataGridView.Size = New System.Drawing.Size(398, 366)
        Me.FURO_04DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PROFUNDIDADE"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn5.FillWeight = 121.8274!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Profundidade (m)"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 113
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "NIVEL_AGUA"
        Me.DataGridViewCheckBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewCheckBoxColumn3.FillWeight = 66.0584!
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Nível da água"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NSPT"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn6.FillWeight = 83.97505!
        Me.DataGridViewTextBoxColumn6.HeaderText = "NSPT"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 55
        '
        'DataGridViewComboBoxColumn3
        '
        Me.DataGridViewComboBoxColumn3.DataPropertyName = "TIPO DE SOLO"
        Me.DataGridViewComboBoxColumn3.DataSource = Me.COEFICIENTESBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewComboBoxColumn3.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewComboBoxColumn3.DisplayMember = "SOLO"
        Me.DataGridViewComboBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn3.FillWeight = 128.1392!
        Me.DataGridViewComboBoxColumn3.HeaderText = "Tipo de Solo"
        Me.DataGridViewComboBoxColumn3.Name = "DataGridViewComboBoxColumn3"
        Me.DataGridViewComboBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn3.Width = 130
        '
        'FURO_04BindingSource
        '
        Me.FURO_04BindingSource.DataMember = "FURO_04"
        Me.FURO_04BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Txt_Limite_F04
        '
        Me.Txt_Limite_F04.Location = New System.Drawing.Point(151, 23)
        Me.Txt_Limite_F04.MaxLength = 2
        Me.Txt_Limite_F04.Name = "Txt_Limite_F04"
        Me.Txt_Limite_F04.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Limite_F04.TabIndex = 2
        Me.Txt_Limite_F04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Furo4
        '
        Me.Btn_Furo4.Location = New System.Drawing.Point(317, 20)
        Me.Btn_Furo4.Name = "Btn_Furo4"
        Me.Btn_Furo4.Size = New System.Drawing.Size(111, 23)
        Me.Btn_Furo4.TabIndex = 1
        Me.Btn_Furo4.Text = "Alterar"
        Me.Btn_Furo4.UseVisualStyleBackColor = True
        '
        'Furo_05
        '
        Me.Furo_05.Controls.Add(Me.Apaga5)
        Me.Furo_05.Controls.Add(Me.Label30)
        Me.Furo_05.Controls.Add(Me.FURO_05DataGridView)
        Me.Furo_05.Controls.Add(Me.Txt_Limite_F05)
        Me.Furo_05.Controls.Add(Me.Btn_Furo5)
        Me.Furo_05.Location = New System.Drawing.Point(4, 22)
        Me.Furo_05.Name = "Furo_05"
        Me.Furo_05.Padding = New System.Windows.Forms.Padding(3)
        Me.Furo_05.Size = New System.Drawing.Size(1332, 651)
        Me.Furo_05.TabIndex = 4
        Me.Furo_05.Text = "Furo 05"
        Me.Furo_05.UseVisualStyleBackColor = True
        '
        'Apaga5
        '
        Me.Apaga5.Location = New System.Drawing.Point(30, 52)
        Me.Apaga5.Name = "Apaga5"
        Me.Apaga5.Size = New System.Drawing.Size(398, 23)
        Me.Apaga5.TabIndex = 24
        Me.Apaga5.Text = "Apagar todas as linhas"
        Me.Apaga5.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(27, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 13)
        Me.Label30.TabIndex = 22
        Me.Label30.Text = "Limite de Sondagem:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FURO_05DataGridView
        '
        Me.FURO_05DataGridView.AllowUserToAddRows = False
        Me.FURO_05DataGridView.AllowUserToResizeRows = False
        Me.FURO_05DataGridView.AutoGenerateColumns = False
        Me.FURO_05DataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.FURO_05DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FURO_05DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn8, Me.DataGridViewComboBoxColumn4})
        Me.FURO_05DataGridView.DataSource = Me.FURO_05BindingSource
        Me.FURO_05DataGridView.Location = New System.Drawing.Point(30, 88)
        Me.FURO_05DataGridView.Name = "FURO_05DataGridView"
        Me.FURO_05DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FURO_05DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.FURO_05DataGridView.Size = New System.Drawing.Size(398, 366)
        Me.FURO_05DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PROFUNDIDADE"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn7.FillWeight = 121.8274!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Profundidade (m)"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 113
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "NIVEL_AGUA"
        Me.DataGridViewCheckBoxColumn4.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewCheckBoxColumn4.FillWeight = 66.0584!
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Nível da água"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "NSPT"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn8.FillWeight = 83.97505!
        Me.DataGridViewTextBoxColumn8.HeaderText = "NSPT"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 55
        '
        'DataGridViewComboBoxColumn4
        '
        Me.DataGridViewComboBoxColumn4.DataPropertyName = "TIPO DE SOLO"
        Me.DataGridViewComboBoxColumn4.DataSource = Me.COEFICIENTESBindingSource
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewComboBoxColumn4.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewComboBoxColumn4.DisplayMember = "SOLO"
        Me.DataGridViewComboBoxColumn4.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn4.FillWeight = 128.1392!
        Me.DataGridViewComboBoxColumn4.HeaderText = "Tipo de Solo"
        Me.DataGridViewComboBoxColumn4.Name = "DataGridViewComboBoxColumn4"
        Me.DataGridViewComboBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn4.Width = 130
        '
        'FURO_05BindingSource
        '
        Me.FURO_05BindingSource.DataMember = "FURO_05"
        Me.FURO_05BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Txt_Limite_F05
        '
        Me.Txt_Limite_F05.Location = New System.Drawing.Point(151, 23)
        Me.Txt_Limite_F05.MaxLength = 2
        Me.Txt_Limite_F05.Name = "Txt_Limite_F05"
        Me.Txt_Limite_F05.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Limite_F05.TabIndex = 2
        Me.Txt_Limite_F05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Furo5
        '
        Me.Btn_Furo5.Location = New System.Drawing.Point(317, 20)
        Me.Btn_Furo5.Name = "Btn_Furo5"
        Me.Btn_Furo5.Size = New System.Drawing.Size(111, 23)
        Me.Btn_Furo5.TabIndex = 1
        Me.Btn_Furo5.Text = "Alterar"
        Me.Btn_Furo5.UseVisualStyleBackColor = True
        '
        'Furo_06
        '
        Me.Furo_06.Controls.Add(Me.Apaga6)
        Me.Furo_06.Controls.Add(Me.Label31)
        Me.Furo_06.Controls.Add(Me.FURO_06DataGridView)
        Me.Furo_06.Controls.Add(Me.Txt_Limite_F06)
        Me.Furo_06.Controls.Add(Me.Btn_Furo6)
        Me.Furo_06.Location = New System.Drawing.Point(4, 22)
        Me.Furo_06.Name = "Furo_06"
        Me.Furo_06.Padding = New System.Windows.Forms.Padding(3)
        Me.Furo_06.Size = New System.Drawing.Size(1332, 651)
        Me.Furo_06.TabIndex = 5
        Me.Furo_06.Text = "Furo 06"
        Me.Furo_06.UseVisualStyleBackColor = True
        '
        'Apaga6
        '
        Me.Apaga6.Location = New System.Drawing.Point(30, 52)
        Me.Apaga6.Name = "Apaga6"
        Me.Apaga6.Size = New System.Drawing.Size(398, 23)
        Me.Apaga6.TabIndex = 24
        Me.Apaga6.Text = "Apagar todas as linhas"
        Me.Apaga6.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(27, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(106, 13)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Limite de Sondagem:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FURO_06DataGridView
        '
        Me.FURO_06DataGridView.AllowUserToAddRows = False
        Me.FURO_06DataGridView.AllowUserToResizeRows = False
        Me.FURO_06DataGridView.AutoGenerateColumns = False
        Me.FURO_06DataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.FURO_06DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FURO_06DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn10, Me.DataGridViewComboBoxColumn5})
        Me.FURO_06DataGridView.DataSource = Me.FURO_06BindingSource
        Me.FURO_06DataGridView.Location = New System.Drawing.Point(30, 88)
        Me.FURO_06DataGridView.Name = "FURO_06DataGridView"
        Me.FURO_06DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FURO_06DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.FURO_06DataGridView.Size = New System.Drawing.Size(398, 366)
        Me.FURO_06DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PROFUNDIDADE"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn9.FillWeight = 121.8274!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Profundidade (m)"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 113
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "NIVEL_AGUA"
        Me.DataGridViewCheckBoxColumn5.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewCheckBoxColumn5.FillWeight = 66.0584!
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Nível da água"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "NSPT"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn10.FillWeight = 83.97505!
        Me.DataGridViewTextBoxColumn10.HeaderText = "NSPT"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 55
        '
        'DataGridViewComboBoxColumn5
        '
        Me.DataGridViewComboBoxColumn5.DataPropertyName = "TIPO DE SOLO"
        Me.DataGridViewComboBoxColumn5.DataSource = Me.COEFICIENTESBindingSource
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewComboBoxColumn5.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewComboBoxColumn5.DisplayMember = "SOLO"
        Me.DataGridViewComboBoxColumn5.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn5.FillWeight = 128.1392!
        Me.DataGridViewComboBoxColumn5.HeaderText = "Tipo de Solo"
        Me.DataGridViewComboBoxColumn5.Name = "DataGridViewComboBoxColumn5"
        Me.DataGridViewComboBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn5.Width = 130
        '
        'FURO_06BindingSource
        '
        Me.FURO_06BindingSource.DataMember = "FURO_06"
        Me.FURO_06BindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Txt_Limite_F06
        '
        Me.Txt_Limite_F06.Location = New System.Drawing.Point(151, 23)
        Me.Txt_Limite_F06.MaxLength = 2
        Me.Txt_Limite_F06.Name = "Txt_Limite_F06"
        Me.Txt_Limite_F06.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Limite_F06.TabIndex = 2
        Me.Txt_Limite_F06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Furo6
        '
        Me.Btn_Furo6.Location = New System.Drawing.Point(317, 20)
        Me.Btn_Furo6.Name = "Btn_Furo6"
        Me.Btn_Furo6.Size = New System.Drawing.Size(111, 23)
        Me.Btn_Furo6.TabIndex = 1
        Me.Btn_Furo6.Text = "Alterar"
        Me.Btn_Furo6.UseVisualStyleBackColor = True
        '
        'tab_prop_estac
        '
        Me.tab_prop_estac.Controls.Add(Me.TabControl9)
        Me.tab_prop_estac.Location = New System.Drawing.Point(4, 22)
        Me.tab_prop_estac.Name = "tab_prop_estac"
        Me.tab_prop_estac.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_prop_estac.Size = New System.Drawing.Size(1346, 683)
        Me.tab_prop_estac.TabIndex = 1
        Me.tab_prop_estac.Text = "Propriedades Geométrica das Estacas"
        Me.tab_prop_estac.UseVisualStyleBackColor = True
        '
        'TabControl9
        '
        Me.TabControl9.Controls.Add(Me.TabPage22)
        Me.TabControl9.Controls.Add(Me.TabPage23)
        Me.TabControl9.Controls.Add(Me.TabPage24)
        Me.TabControl9.Controls.Add(Me.TabPage25)
        Me.TabControl9.Controls.Add(Me.TabPage26)
        Me.TabControl9.Controls.Add(Me.TabPage27)
        Me.TabControl9.Controls.Add(Me.TabPage28)
        Me.TabControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl9.Location = New System.Drawing.Point(3, 3)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(1340, 677)
        Me.TabControl9.TabIndex = 4
        '
        'TabPage22
        '
        Me.TabPage22.AutoScroll = True
        Me.TabPage22.Controls.Add(Me.Btn_Al_broca)
        Me.TabPage22.Controls.Add(Me.Label8)
        Me.TabPage22.Controls.Add(Me.Label7)
        Me.TabPage22.Controls.Add(Me.Label6)
        Me.TabPage22.Controls.Add(Me.Label5)
        Me.TabPage22.Controls.Add(Me.Label4)
        Me.TabPage22.Controls.Add(Me.Label3)
        Me.TabPage22.Controls.Add(Me.PictureBox2)
        Me.TabPage22.Controls.Add(Me.PictureBox1)
        Me.TabPage22.Controls.Add(Me.EST_BROCADataGridView)
        Me.TabPage22.Controls.Add(Me.Btn_Nova_broca)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = "Estaca Broca"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Btn_Al_broca
        '
        Me.Btn_Al_broca.Location = New System.Drawing.Point(266, 289)
        Me.Btn_Al_broca.Name = "Btn_Al_broca"
        Me.Btn_Al_broca.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Al_broca.TabIndex = 14
        Me.Btn_Al_broca.Text = "Apagar Linha"
        Me.Btn_Al_broca.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(76, 265)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Diâmetro"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1058, 351)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Estaca Finalzada"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(890, 351)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Concretagem da Estaca"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(664, 351)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Posicionamento da Armadura"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(507, 351)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Perfuração da Estaca"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(490, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Procedimento Executivo das Estacas:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(169, 132)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(480, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(800, 330)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'EST_BROCADataGridView
        '
        Me.EST_BROCADataGridView.AllowUserToAddRows = False
        Me.EST_BROCADataGridView.AllowUserToResizeColumns = False
        Me.EST_BROCADataGridView.AllowUserToResizeRows = False
        Me.EST_BROCADataGridView.AutoGenerateColumns = False
        Me.EST_BROCADataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.EST_BROCADataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.EST_BROCADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EST_BROCADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.EST_BROCADataGridView.DataSource = Me.EST_BROCABindingSource
        Me.EST_BROCADataGridView.Location = New System.Drawing.Point(20, 20)
        Me.EST_BROCADataGridView.Name = "EST_BROCADataGridView"
        Me.EST_BROCADataGridView.Size = New System.Drawing.Size(400, 220)
        Me.EST_BROCADataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ROTULO"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn25.HeaderText = "Rótulo"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "DIAMETRO"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn26.HeaderText = "Diâmetro (cm)"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "CUSTO_EMB"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn27.HeaderText = "Custo do Embutimento por metro (R$)"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "AREA"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn28.HeaderText = "AREA"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "PERIMETRO"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn29.HeaderText = "PERIMETRO"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'EST_BROCABindingSource
        '
        Me.EST_BROCABindingSource.DataMember = "EST_BROCA"
        Me.EST_BROCABindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Btn_Nova_broca
        '
        Me.Btn_Nova_broca.Location = New System.Drawing.Point(266, 260)
        Me.Btn_Nova_broca.Name = "Btn_Nova_broca"
        Me.Btn_Nova_broca.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Nova_broca.TabIndex = 5
        Me.Btn_Nova_broca.Text = "Nova Linha"
        Me.Btn_Nova_broca.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.Btn_Al_helice)
        Me.TabPage23.Controls.Add(Me.Label71)
        Me.TabPage23.Controls.Add(Me.Label92)
        Me.TabPage23.Controls.Add(Me.Label139)
        Me.TabPage23.Controls.Add(Me.Label140)
        Me.TabPage23.Controls.Add(Me.Label118)
        Me.TabPage23.Controls.Add(Me.Label114)
        Me.TabPage23.Controls.Add(Me.PictureBox15)
        Me.TabPage23.Controls.Add(Me.PictureBox14)
        Me.TabPage23.Controls.Add(Me.EST_HELICEDataGridView)
        Me.TabPage23.Controls.Add(Me.Btn_Nova_helice)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = "Estaca Hélice Contínua"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Btn_Al_helice
        '
        Me.Btn_Al_helice.Location = New System.Drawing.Point(266, 289)
        Me.Btn_Al_helice.Name = "Btn_Al_helice"
        Me.Btn_Al_helice.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Al_helice.TabIndex = 27
        Me.Btn_Al_helice.Text = "Apagar Linha"
        Me.Btn_Al_helice.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(1098, 353)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(88, 13)
        Me.Label71.TabIndex = 26
        Me.Label71.Text = "Estaca Finalzada"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(741, 353)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(121, 13)
        Me.Label92.TabIndex = 25
        Me.Label92.Text = "Concretagem da Estaca"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(909, 353)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(145, 13)
        Me.Label139.TabIndex = 24
        Me.Label139.Text = "Posicionamento da Armadura"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(597, 353)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(110, 13)
        Me.Label140.TabIndex = 23
        Me.Label140.Text = "Perfuração da Estaca"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(76, 265)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(49, 13)
        Me.Label118.TabIndex = 18
        Me.Label118.Text = "Diâmetro"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(490, 30)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(186, 13)
        Me.Label114.TabIndex = 13
        Me.Label114.Text = "Procedimento Executivo das Estacas:"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(169, 132)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 8
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(480, 20)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(800, 330)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 7
        Me.PictureBox14.TabStop = False
        '
        'EST_HELICEDataGridView
        '
        Me.EST_HELICEDataGridView.AllowUserToAddRows = False
        Me.EST_HELICEDataGridView.AutoGenerateColumns = False
        Me.EST_HELICEDataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.EST_HELICEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EST_HELICEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.EST_HELICEDataGridView.DataSource = Me.EST_HELICEBindingSource
        Me.EST_HELICEDataGridView.Location = New System.Drawing.Point(20, 20)
        Me.EST_HELICEDataGridView.Name = "EST_HELICEDataGridView"
        Me.EST_HELICEDataGridView.Size = New System.Drawing.Size(400, 220)
        Me.EST_HELICEDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ROTULO"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn30.HeaderText = "Rótulo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 119
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "DIAMETRO"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn31.HeaderText = "Diâmetro (cm)"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 119
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "CUSTO_EMB"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn32.HeaderText = "Custo do Embutimento por metro (R$)"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 119
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "AREA"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn33.HeaderText = "AREA"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "PERIMETRO"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn34.HeaderText = "PERIMETRO"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'EST_HELICEBindingSource
        '
        Me.EST_HELICEBindingSource.DataMember = "EST_HELICE"
        Me.EST_HELICEBindingSource.DataSource = Me.BANCO_DE_DADOS
        '
        'Btn_Nova_helice
        '
        Me.Btn_Nova_helice.Location = New System.Drawing.Point(266, 260)
        Me.Btn_Nova_helice.Name = "Btn_Nova_helice"
        Me.Btn_Nova_helice.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Nova_helice.TabIndex = 6
        Me.Btn_Nova_helice.Text = "Nova Linha"
        Me.Btn_Nova_helice.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Btn_Al_quad)
        Me.TabPage24.Controls.Add(Me.Label141)
        Me.TabPage24.Controls.Add(Me.Label142)
        Me.TabPage24.Controls.Add(Me.Label143)
        Me.TabPage24.Controls.Add(Me.Label120)
        Me.TabPage24.Controls.Add(Me.Label119)
        Me.TabPage24.Controls.Add(Me.PictureBox16)
        Me.TabPage24.Controls.Add(Me.PictureBox17)
        Me.TabPage24.Controls.Add(Me.EST_QUADRADADataGridView)
        Me.TabPage24.Controls.Add(Me.Btn_Nova_quadrada)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(1332, 651)
        Me.TabPage24.TabIndex = 2
        Me.TabPage24.Text = "Estaca Pré Moldada Quadrada"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Btn_Al_quad
        '
        Me.Btn_Al_quad.Location = New System.Drawing.Point(266, 289)
        Me.Btn_Al_quad.Name = "Btn_Al_quad"
        Me.Btn_Al_quad.Size = New System.Drawing.Size(154, 23)
        Me.Btn_Al_quad.TabIndex = 28
        Me.Btn_Al_quad.Text = "Apagar Linha"
        Me.Btn_Al_quad.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(864, 353)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(104, 13)
        Me.Label141.TabIndex = 27
        Me.Label141.Text = "Cravação da Estaca"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(1005, 353)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(90, 13)
        Me.Label142.TabIndex = 26
        Me.Label142.Text = "Estaca Finalizada"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(736, 353)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(102, 13)
        Me.Label143.TabIndex = 25
        Me.Label143.Text = "Içamento da Estaca"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(90, 265)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(31, 13)
        Me.Label120.TabIndex = 19
        Me.Label120.Text = "Lado"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(490, 30)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(186, 13)
        Me.Label119.TabIndex = 13
        Me.Label119.Text = "Procedimento Executivo das Estacas:"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(169, 132)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 10
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(480, 20)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(800, 330)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 9
        Me.PictureBox17.TabStop = False
        '
        'EST_QUADRADADataGridView
        '
        Me.EST_QUADRADADataGridView.AllowUserToAddRows = False
        Me.EST_QUADRADADataGridView.AutoGenerateColumns = False
        Me.EST_QUADRADADataGridView.BackgroundColor = System.Drawing.Color.MintCream
        Me.EST_QUADRADADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EST_QUADRADADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn35, Me.LADO, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.EST_QUADRADADataGridView.DataSource = Me.EST_QUADRADABindingSource
        Me.EST_QUADRADADataGridView.Location = New System.Drawing.Point(20, 20)
        Me.EST_QUADRADADataGridView.Name = "EST_QUADRADADataGridView"
        Me.EST_QUADRADADataGridView.Size = New System.Drawing.Size(400, 220)
        Me.EST_QUADRADADataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ROTULO"
    End Sub

End Class
