' Runs the main window of a pile foundation design tool and keeps all project data in the
' BANCO_DE_DADOS dataset, which the grids are bound to. Menu handlers create, open and save the
' project as an XML file, using the field endereco as the current path. FORM1_LOAD and
' RECUPERAR_DADOS_PADRAO refill the default soil and pile tables. LIBERA_CALCULO shows each pile
' type's input and result grids only when that type's EST_ grid has rows. CALCULO_AREA fills a
' grid's area and perimeter cells from the diameters in it. TX collects log text that LOG writes
' out.
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.IO
Imports iTextSharp.text.pdf.BaseFont

Partial Public Class FormPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grids come in EST_, ENT_ and SOL_ sets for each pile type, each with a LABEL_ that
    ''' LIBERA_CALCULO shows in place of the ENT_ and SOL_ grids.
    ''' </summary>
    Friend WithEvents EST_BROCADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EST_HELICEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ENT_BROCADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LABEL_01 As System.Windows.Forms.Label
    Friend WithEvents SOL_HELICEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ENT_HELICEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LABEL_02 As System.Windows.Forms.Label
    Friend WithEvents SOL_QUADRADADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ENT_QUADRADADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LABEL_03 As System.Windows.Forms.Label
    Friend WithEvents SOL_VAZADADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ENT_VAZADADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LABEL_04 As System.Windows.Forms.Label
    Friend WithEvents ENT_RAIZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SOL_RAIZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LABEL_05 As System.Windows.Forms.Label
    Friend WithEvents ENT_LAMADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SOL_LAMADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LABEL_06 As System.Windows.Forms.Label

    ''' <summary>
    ''' Log text built up by TX and written only by LOG. It starts as Nothing, which VB
    ''' concatenation treats as an empty string.
    ''' </summary>
    Dim TEXTO As String
    ''' <summary>
    ''' Path of the current project file. SALVAR_COMO and ABRIR set it, NOVO_ARQUIVO empties it, and
    ''' SALVAR writes to it.
    ''' </summary>
    Dim endereco As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The parameter is untyped, so any value is turned into text by the &amp; operator before its
    ''' line break is added.
    ''' </summary>
    Private Sub TX(ByVal TXT)
        TEXTO += TXT & vbNewLine
    End Sub

    ''' <summary>
    ''' The relative path puts LOG.txt in the process's working directory. Each call overwrites the
    ''' file with everything collected in TEXTO so far.
    ''' </summary>
    Private Sub LOG()
        Dim log As String = "LOG.txt"
        Dim sw As StreamWriter = New StreamWriter(log)
        sw.Write(TEXTO)
        sw.Close()
    End Sub

    Private Sub NOVO_ARQUIVO(sender As Object, e As EventArgs) Handles NovoToolStripMenuItem.Click
        ' With an empty path, the next SALVAR fails its write and falls through to SALVAR_COMO,
        ' which asks for a file name.
        endereco = ""
        ' FORM1_LOAD reloads the default parameters, so a new project starts with the standard
        ' tables rather than empty ones.
        ' A menu click leaves a cell being typed in open; taking the focus off the grids ends that
        ' edit, as a grid cleared while editing (under Mono) no longer follows its table.
        TAB_GERAL.Focus()
        ' Clear empties every table, including DADOS_OBRA. FORM1_LOAD then adds a fresh row to it.
        BANCO_DE_DADOS.Clear()
        Call FORM1_LOAD(sender, e)
    End Sub

    Private Sub SAIR(sender As Object, e As EventArgs) Handles SairToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks for a path, remembers it in endereco and writes the whole dataset there as XML. Any
    ''' failure, from the dialog or the write, shows an error message.
    ''' </summary>
    Private Sub SALVAR_COMO(sender As Object, e As EventArgs) Handles SalvarComoToolStripMenuItem.Click
        Try
            SaveFileDialog1.Filter = "XML (*.xml)|*.xml"
            ' Cancelling returns before endereco changes, so the previous path stays in force.
            If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            endereco = SaveFileDialog1.FileName
            ' Ends the edit of a cell still being typed in, so its value is written too.
            TAB_GERAL.Focus()
            BANCO_DE_DADOS.WriteXml(endereco)
        Catch
            ' endereco has already been replaced by the chosen name when the write fails, so a
            ' later SALVAR targets that same path.
            MsgBox("Erro ao salvar o arquivo!!! Tente outra vez.")
        End Try
    End Sub

    Private Sub SALVAR(sender As Object, e As EventArgs) Handles SalvarToolStripMenuItem.Click
        Try
            MsgBox("Dados salvos no arquivo : " & endereco)
            TAB_GERAL.Focus()
            ' When endereco is empty or cannot be written, WriteXml throws. The Catch then hands
            ' over to SALVAR_COMO.
            BANCO_DE_DADOS.WriteXml(endereco)
        Catch
            Call SALVAR_COMO(sender, e)
        End Try

    End Sub

    Private Sub ABRIR(sender As Object, e As EventArgs) Handles AbrirToolStripMenuItem.Click
        OpenFileDialog1.Filter = "XML (*.xml)|*.xml"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        endereco = OpenFileDialog1.FileName()
        ' The reader is opened only after the dialog is accepted, so cancelling opens no file.
        Dim LEITARED As System.Xml.XmlReader = System.Xml.XmlReader.Create(endereco, New System.Xml.XmlReaderSettings())
        ' ReadXml merges into existing rows, so the tables are cleared first to avoid mixing two
        ' projects. The focus leaves the grids first, ending an open cell edit as in NOVO_ARQUIVO.
        TAB_GERAL.Focus()
        BANCO_DE_DADOS.Clear()
        BANCO_DE_DADOS.ReadXml(LEITARED)
        LEITARED.Close()
        ' The loaded file may have different pile rows from the previous project, so the grid
        ' visibility is worked out again.
        Call LIBERA_CALCULO()
    End Sub

    ''' <summary>
    ''' Runs at form load and again from NOVO_ARQUIVO. The order matters: the combo lists are set
    ''' first, DADOS_OBRA then gets its single row after any Clear, and the default tables are
    ''' filled last.
    ''' </summary>
    Private Sub FORM1_LOAD(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_01DataGridView)
        Call ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_02DataGridView)
        Call ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_03DataGridView)
        Call ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_04DataGridView)
        Call ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_05DataGridView)
        Call ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_06DataGridView)
        Call LIBERA_CALCULO()
        ' Gives the project header table one editable row.
        BANCO_DE_DADOS.DADOS_OBRA.Rows.Add()
        Call RECUPERAR_DADOS_PADRAO(sender, e)
    End Sub

    ''' <summary>
    ''' FURO is late bound, so it must have a Columns collection, and its column 1 must be a
    ''' DataGridViewComboBoxColumn, or the assignment fails at run time.
    ''' </summary>
    Private Sub ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO As Object)
        Dim dgvCMB As DataGridViewComboBoxColumn
        dgvCMB = FURO.Columns.Item(1)
        ' Clearing first keeps repeated calls from NOVO_ARQUIVO from doubling the two entries.
        dgvCMB.Items.Clear()
        dgvCMB.Items.Add("N_A")
        dgvCMB.Items.Add("")
    End Sub

    ''' <summary>
    ''' For each of the seven pile types, an empty EST_ grid hides the ENT_ and SOL_ grids and shows
    ''' the matching label. One or more rows does the reverse.
    ''' </summary>
    Private Sub LIBERA_CALCULO()

        If EST_BROCADataGridView.RowCount = 0 Then
            ENT_BROCADataGridView.Visible = False
            SOL_BROCADataGridView.Visible = False
            LABEL_01.Visible = True
        Else
            ENT_BROCADataGridView.Visible = True
            SOL_BROCADataGridView.Visible = True
            LABEL_01.Visible = False
        End If

        If EST_HELICEDataGridView.RowCount = 0 Then
            ENT_HELICEDataGridView.Visible = False
            SOL_HELICEDataGridView.Visible = False
            LABEL_02.Visible = True
        Else
            ENT_HELICEDataGridView.Visible = True
            SOL_HELICEDataGridView.Visible = True
            LABEL_02.Visible = False
        End If

        If EST_QUADRADADataGridView.RowCount = 0 Then
            ENT_QUADRADADataGridView.Visible = False
            SOL_QUADRADADataGridView.Visible = False
            LABEL_03.Visible = True
        Else
            ENT_QUADRADADataGridView.Visible = True
            SOL_QUADRADADataGridView.Visible = True
            LABEL_03.Visible = False
        End If

        If EST_VAZADADataGridView.RowCount = 0 Then
            ENT_VAZADADataGridView.Visible = False
            SOL_VAZADADataGridView.Visible = False
            LABEL_04.Visible = True
        Else
            ENT_VAZADADataGridView.Visible = True
            SOL_VAZADADataGridView.Visible = True
            LABEL_04.Visible = False
        End If

        If EST_RAIZDataGridView.RowCount = 0 Then
            ENT_RAIZDataGridView.Visible = False
            SOL_RAIZDataGridView.Visible = False
            LABEL_05.Visible = True
        Else
            ENT_RAIZDataGridView.Visible = True
            SOL_RAIZDataGridView.Visible = True
            LABEL_05.Visible = False
        End If

        If EST_LAMADataGridView.RowCount = 0 Then
            ENT_LAMADataGridView.Visible = False
            SOL_LAMADataGridView.Visible = False
            LABEL_06.Visible = True
        Else
            ENT_LAMADataGridView.Visible = True
            SOL_LAMADataGridView.Visible = True
            LABEL_06.Visible = False
        End If

        ' The same rule is applied to the seventh pile type, with LABEL_07.
        If EST_MICRODataGridView.RowCount = 0 Then
            ENT_MICRODataGridView.Visible = False
            SOL_MICRODataGridView.Visible = False
            LABEL_07.Visible = True
        Else
            ENT_MICRODataGridView.Visible = True
            SOL_MICRODataGridView.Visible = True
            LABEL_07.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Also bound to a button, so the user can restore the defaults at any time. Each table is
    ''' cleared before refilling, so repeated clicks never duplicate rows.
    ''' </summary>
    Private Sub RECUPERAR_DADOS_PADRAO(sender As Object, e As EventArgs) Handles Btn_Recuperar_Dados_Padrao.Click
        ' The tables are picked by their position in the dataset, so reordering the dataset's
        ' tables would reset a different one. Each row is a name followed by 21 values, and that
        ' must not exceed the table's column count.
        Dim tabela = BANCO_DE_DADOS.Tables(45)
        tabela.Clear()
        '1.1 Dados do solo
        tabela.Rows.Add({"ARGILA",
                     "0,85", "0,8", "12", "0,3", "1", "12", "1", "1", "12", "1", "1", "12",
                      "0,85", "1,5", "12", "0,85", "0,9", "12", "1", "3", "12"})
        tabela.Rows.Add({"SILTE ARGILOSO",
                         "0,6", "0,65", "20", "0,3", "1", "20", "1", "1", "20", "1", "1", "20",
                         "0,6", "1,5", "20", "0,6", "0,75", "20", "1", "3", "20"})
        tabela.Rows.Add({"SILTE ARENOSO",
                         "0,6", "0,65", "25", "0,3", "1", "25", "1", "1", "25", "1", "1", "25",
                         "0,6", "1,5", "25", "0,6", "0,75", "25", "1", "3", "25"})
        tabela.Rows.Add({"AREIA",
                         "0,5", "0,5", "40", "0,3", "1", "40", "1", "1", "40", "1", "1", "40",
                         "0,5", "1,5", "40", "0,5", "0,6", "40", "1", "3", "40"})


        ' Five values per row, one row for each of the seven pile types, in the same order as the
        ' other default tables.
        Dim tabela1 = BANCO_DE_DADOS.Tables(15)
        tabela1.Clear()
        '1.3 Dados das estacas
        tabela1.Rows.Add({"ESTACA BROCA", "1,9", "15", "1,15", "0,5"})
        tabela1.Rows.Add({"ESTACA HÉLICE CONTÍNUA", "1,8", "20", "1,15", "0,5"})
        tabela1.Rows.Add({"ESTACA PRÉ MOLDADA QUADRADA", "1,4", "40", "1,15", "0,5"})
        tabela1.Rows.Add({"ESTACA PRÉ MOLDADA VAZADA", "1,4", "40", "1,15", "0,5"})
        tabela1.Rows.Add({"ESTACA RAIZ", "1,6", "20", "1,15", "0,5"})
        tabela1.Rows.Add({"ESTACA ESCAVADA COM LAMA", "1,8", "20", "1,15", "0,5"})
        tabela1.Rows.Add({"MICROESTACA", "1,8", "20", "1,15", "0,5"})


        ' The first column of each row is left as an empty string. The pile names match those in
        ' tabela1.
        Dim estaca_area_sol_adm = BANCO_DE_DADOS.Tables(16)
        estaca_area_sol_adm.Clear()
        '1.3 Dados das estacas
        estaca_area_sol_adm.Rows.Add({"", "ESTACA BROCA", "15", "342,11"})
        estaca_area_sol_adm.Rows.Add({"", "ESTACA HÉLICE CONTÍNUA", "30", "342,11"})
        estaca_area_sol_adm.Rows.Add({"", "ESTACA PRÉ MOLDADA QUADRADA", "50", "436,08"})
        estaca_area_sol_adm.Rows.Add({"", "ESTACA PRÉ MOLDADA VAZADA", "50", "436,08"})
        estaca_area_sol_adm.Rows.Add({"", "ESTACA RAIZ", "50", "342,11"})
        estaca_area_sol_adm.Rows.Add({"", "ESTACA ESCAVADA COM LAMA", "50", "342,11"})
        estaca_area_sol_adm.Rows.Add({"", "MICROESTACA", "50", "342,11"})


    End Sub

    ''' <summary>
    ''' Reads the diameter in centimetres from column 1 of each row of DGV. It writes the point area
    ''' in m² and the perimeter in m, both rounded to two places, into fixed columns that depend on
    ''' Estaca. Any value other than QUADRADA or VAZADA is treated as a circular section.
    ''' </summary>
    Public Function CALCULO_AREA(ByRef DGV As Object, Estaca As String)
        Dim iterator As Int16

        Dim N_F As Double
        Dim DN_F As Double
        Dim D As Double
        Dim S As Double
        Dim U As Double

        ' For the square case, D is the side length. Dividing by 100 converts it from centimetres
        ' to metres before it is squared.
        If Estaca = "QUADRADA" Then
            For iterator = 0 To DGV.Rows.Count() - 1
                D = DGV.Rows(iterator).Cells(1).Value
                ' AREA DE PONTA
                S = D / 100 * D / 100 ' m2
                'PERIMETRO DA SEÇÃO
                U = 4 * D / 100

                ' Example: side 20 cm gives S = 0,2 × 0,2 = 0,04 m² and U = 4 × 0,2 = 0,8 m.
                DGV.Rows(iterator).Cells(3).Value = Math.Round(S, 2)
                DGV.Rows(iterator).Cells(4).Value = Math.Round(U, 2)
            Next
        ElseIf Estaca = "VAZADA" Then
            ' Column 1 holds the inner diameter and column 2 the outer one. The results therefore
            ' move one column right, to cells 4 and 5. The area is the ring between the two
            ' circles, while the perimeter uses only the outer diameter.
            For iterator = 0 To DGV.Rows.Count() - 1
                N_F = DGV.Rows(iterator).Cells(1).Value
                DN_F = DGV.Rows(iterator).Cells(2).Value
                'AREA DE PONTA
                S = (DN_F / 100) ^ 2 * Math.PI / 4 - (N_F / 100) ^ 2 * Math.PI / 4 ' m2
                'PERIMETRO DA SEÇÃO
                U = (DN_F / 100) * Math.PI ' m

                ' Example: outer 50 cm and inner 30 cm give S = (0,25 − 0,09) × π / 4 ≈ 0,1257,
                ' stored as 0,13, and U = 0,5 × π ≈ 1,5708, stored as 1,57.
                DGV.Rows(iterator).Cells(4).Value = Math.Round(S, 2)
                DGV.Rows(iterator).Cells(5).Value = Math.Round(U, 2)
            Next
        Else
            ' Example for a circular section: D = 30 cm gives S = 0,09 × π / 4 ≈ 0,0707, stored as
            ' 0,07, and U = 0,3 × π ≈ 0,9425, stored as 0,94.
            For iterator = 0 To DGV.Rows.Count() - 1
                D = DGV.Rows(iterator).Cells(1).Value

                ' AREA DE PONTA
                S = (D / 100) ^ 2 * Math.PI / 4 ' m2
                'PERIMETRO DA SEÇÃO
                U = D / 100 * Math.PI ' m

                DGV.Rows(iterator).Cells(3).Value = Math.Round(S, 2)
                DGV.Rows(iterator).Cells(4).Value = Math.Round(U, 2)
            Next
        End If

        ' Returns the same grid object that was passed in, with its cells already updated.
        Return DGV
    End Function

End Class
