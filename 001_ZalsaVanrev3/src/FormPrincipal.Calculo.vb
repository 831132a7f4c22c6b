' Computes pile load capacities for one pile type, hole by hole, from the soil data tables in
' BANCO_DE_DADOS. CALCULAR prepares the grids and tables and works out where each hole's rows
' start. It then calls ZalsaVan once for each non-empty hole. ZalsaVan writes a compression value
' and a negative traction value per depth row and per pile row into the type's COMP and TRAC
' tables. ET maps a pile type and a kind of table to a table index, and the other helpers use it
' to find their tables.
Imports System.Data

Imports iTextSharp.text.pdf
Imports iTextSharp.text

Partial Public Class FormPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the result tables for hole NFURO (0 to 5). Its rows are written from ncount onward, so
    ''' holes do not overlap. coef_alfa, coef_beta and coef_k are column indices into COEFICIENTES.
    ''' ck_lateral and ck_ponta turn the side term and the tip term on or off.
    ''' </summary>
    Private Sub ZalsaVan(ByVal TIPO_ESTACA As String, ByVal NFURO As Integer, ByVal max_linhas As Integer, ByVal coef_alfa As Integer, ByVal coef_beta As Integer, ByVal coef_k As Integer,
                                 ByVal ck_lateral As CheckBox, ByVal ck_ponta As CheckBox, ByVal ncount As Integer)

        '--------------------------------------------------------------------------------------------------------------------
        '--------------------------------------------------------------------------------------------------------------------
        '--------------------------------------------------------------------------------------------------------------------

        Dim soma As Double
        Dim H, H1, H2, H3, H4, H5, H6, K1, K2, K3, K4, K5, N, SPT1, SPT2, SPT3, k_med As Double

        Dim alfa As Double
        Dim beta As Double
        Dim k As Double

        Dim n_ferro, N_VAZADA, CONF_ESTACA, NPSOLO, NL, NCAMADAS As Integer

        Dim cont_est As Integer

        ' Arrays hold 51 slots. LH reads SPT(cont1 + 1), so a hole table must have at most 50 rows
        ' to keep every index in range.
        Dim LH(50), LK(50), HESTACA(50), ESPESSURA(50), HBULBO(50), KBULBO(50) As Double
        Dim RUP_PONTA(50), RUP_LAT(50), C(50), D(50) As Double
        Dim SPT(50) As Integer
        Dim L_ESTACA_ENT, AI_estaca, LI_estaca, AI_ENT, LI_ENT, LK_ENT As Double

        Dim soma1 As Double

        Dim conta, conta_pilar, conta_estaca As Integer

        Dim TabelaRup_estaca, TabelaEstaca, TabelaRUP_compressao, TabelaRUP_Tracao, TabelaCOEFICIENTES As Data.DataTable
        Dim TAs(5) As Object

        Dim cont1, cont2, cont3 As Integer

        Dim VALOR_ALFA, VALOR_BETA, VALOR_K As Double

        Dim colCOMP, colTRAC As Integer

        ' These are the two column indices read from each pile row as AI_estaca and LI_estaca.
        ' VAZADA stores them one column further right.
        If TIPO_ESTACA = "VAZADA" Then
            colCOMP = 4
            colTRAC = 5
        Else
            colCOMP = 3
            colTRAC = 4
        End If

        ' The element at index NFURO is database table NFURO + 1, which holds that hole's layer
        ' rows.
        TAs = {Me.BANCO_DE_DADOS.Tables(1), Me.BANCO_DE_DADOS.Tables(2), Me.BANCO_DE_DADOS.Tables(3), Me.BANCO_DE_DADOS.Tables(4), Me.BANCO_DE_DADOS.Tables(5), Me.BANCO_DE_DADOS.Tables(6)}

        TabelaRup_estaca = TAs(NFURO)
        TabelaEstaca = Me.BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST"))
        TabelaRUP_compressao = Me.BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "COMP"))
        TabelaRUP_Tracao = Me.BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "TRAC"))

        TabelaCOEFICIENTES = Me.BANCO_DE_DADOS.COEFICIENTES

        ' The padding runs only when the compression table is short. It then adds max_linhas rows
        ' to both tables, so every cont1 + ncount index up to the total across all holes exists.
        If TabelaRUP_compressao.Rows.Count < max_linhas Then
            For cont1 = 1 To max_linhas
                TabelaRUP_compressao.Rows.Add()
                TabelaRUP_Tracao.Rows.Add()
            Next
        End If

        For cont1 = 0 To TabelaRup_estaca.Rows.Count - 1
            SPT(cont1) = CInt(TabelaRup_estaca.Rows(cont1)(1))
        Next

        ' LH is a moving average of column 1. Row 0 averages itself with the next row, and the
        ' others average three neighbours. Example: values 4, 6, 8 give LH = 5, 6, 4.67. The last
        ' row sees the untouched zero slot after the data.
        LH(0) = (SPT(0) + SPT(1)) / 2
        For cont1 = 1 To TabelaRup_estaca.Rows.Count - 1
            LH(cont1) = (SPT(cont1 - 1) + SPT(cont1) + SPT(cont1 + 1)) / 3
        Next

        'LIMITA O COMPRIMENTO DA ESTACA DE 3M A 50M
        For cont1 = 0 To TabelaRup_estaca.Rows.Count - 1
            LK(cont1) = CDbl(TabelaRup_estaca.Rows(cont1)(1))
        Next
        ' HBULBO is a running total of column 1 with each value clamped to 3..50. Example: 2, 10,
        ' 60 give 3, 13, 63.
        HBULBO(0) = LK(0)
        If HBULBO(0) < 3 Then
            HBULBO(0) = 3
        ElseIf HBULBO(0) > 50 Then
            HBULBO(0) = 50
        End If
        For cont1 = 1 To TabelaRup_estaca.Rows.Count - 1
            If LK(cont1) < 3 Then
                HBULBO(cont1) = HBULBO(cont1 - 1) + 3
            ElseIf LK(cont1) > 50 Then
                HBULBO(cont1) = HBULBO(cont1 - 1) + 50
            Else
                HBULBO(cont1) = HBULBO(cont1 - 1) + LK(cont1)
            End If
        Next

        ' KBULBO(i) divides the total two rows up by i - 1. With the example above, KBULBO(2) = 3
        ' / 1 = 3. So ESPESSURA comes out as 1, 1, 2.
        KBULBO(0) = 0
        KBULBO(1) = 0
        For cont1 = 2 To TabelaRup_estaca.Rows.Count - 1
            KBULBO(cont1) = HBULBO(cont1 - 2) / (cont1 - 1)
        Next

        For cont1 = 0 To TabelaRup_estaca.Rows.Count - 1
            ESPESSURA(cont1) = (KBULBO(cont1) / 3) + 1
        Next

        ' Each pile row (conta_estaca) becomes its own result column, conta_estaca + 2, in both
        ' tables. Columns 0 and 1 hold the row number and the hole number.
        For conta_estaca = 0 To TabelaEstaca.Rows.Count - 1
            'ESTA ROTINA VALE PARA COMPRESSÃO
            AI_estaca = CDbl(TabelaEstaca.Rows(conta_estaca)(colCOMP))
            LI_estaca = CDbl(TabelaEstaca.Rows(conta_estaca)(colTRAC))

            For cont1 = 0 To TabelaRup_estaca.Rows.Count - 1
                ' The coefficient row whose column 0 matches the layer's column 2 supplies the
                ' three coefficients, and the last match wins. If nothing matches, the values from
                ' the previous layer (or zero) stay in use.
                For cont2 = 0 To TabelaCOEFICIENTES.Rows.Count - 1
                    If TabelaRup_estaca.Rows(cont1)(2) = TabelaCOEFICIENTES.Rows(cont2)(0) Then
                        VALOR_ALFA = TabelaCOEFICIENTES.Rows(cont2)(coef_alfa)
                        VALOR_BETA = TabelaCOEFICIENTES.Rows(cont2)(coef_beta)
                        VALOR_K = TabelaCOEFICIENTES.Rows(cont2)(coef_k)
                    End If
                Next
                ' The side term grows with the layer index cont1, so row 0 always gets zero
                ' lateral resistance.
                If ck_lateral.Checked = True Then
                    RUP_LAT(cont1) = ESPESSURA(cont1) * LI_estaca * VALOR_BETA * cont1
                Else
                    RUP_LAT(cont1) = 0
                End If

                If ck_ponta.Checked = True Then
                    RUP_PONTA(cont1) = VALOR_ALFA * AI_estaca * LH(cont1) * VALOR_K
                Else
                    RUP_PONTA(cont1) = 0
                End If

                ' The smaller of the two estimates is stored. Example: tip 100 and side 50 give C
                ' = 75 and D = 25 + 38.46 = 63.46, so 63.46 is written and traction is -25.
                C(cont1) = (RUP_PONTA(cont1) + RUP_LAT(cont1)) / 2
                D(cont1) = (RUP_PONTA(cont1) / 4) + (RUP_LAT(cont1) / (1.3))

                If C(cont1) <= D(cont1) Then
                    TabelaRUP_compressao.Rows(cont1 + ncount)(0) = 1 + cont1
                    TabelaRUP_compressao.Rows(cont1 + ncount)(conta_estaca + 2) = Math.Round(C(cont1), 2)

                    ' Traction uses only half the side term and is stored as a negative number. It
                    ' is written the same way in both branches.
                    TabelaRUP_Tracao.Rows(cont1 + ncount)(conta_estaca + 2) = -Math.Round((RUP_LAT(cont1) / 2), 2)

                    TabelaRUP_Tracao.Rows(cont1 + ncount)(0) = 1 + cont1
                    TabelaRUP_compressao.Rows(cont1 + ncount)(1) = NFURO + 1
                    TabelaRUP_Tracao.Rows(cont1 + ncount)(1) = NFURO + 1
                Else
                    TabelaRUP_compressao.Rows(cont1 + ncount)(0) = 1 + cont1
                    TabelaRUP_compressao.Rows(cont1 + ncount)(conta_estaca + 2) = Math.Round(D(cont1), 2)

                    TabelaRUP_Tracao.Rows(cont1 + ncount)(conta_estaca + 2) = -Math.Round((RUP_LAT(cont1) / 2), 2)

                    TabelaRUP_Tracao.Rows(cont1 + ncount)(0) = 1 + cont1
                    TabelaRUP_Tracao.Rows(cont1 + ncount)(1) = NFURO + 1
                    TabelaRUP_compressao.Rows(cont1 + ncount)(1) = NFURO + 1
                End If

            Next

        Next

    End Sub

    ''' <summary>
    ''' Returns an index into BANCO_DE_DADOS.Tables for the given pile type. The slots are, in
    ''' order, EST, ENT, SOL, COMP and TRAC. An unknown name leaves N all zeros, and an unknown kind
    ''' leaves res at zero, so both return 0. The result is untyped (Object).
    ''' </summary>
    Private Function ET(Nome As String, Tipo As String)

        Dim res As Integer

        Dim N(4) As Integer

        Select Case Nome
            Case "BROCA"
                N = {7, 17, 24, 31, 38}
            Case "HELICE"
                N = {8, 18, 27, 32, 39}
            Case "VAZADA"
                ' VAZADA has no entry in the TRAC slot, so asking it for TRAC returns 0.
                N = {13, 19, 25, 34, 0}
            Case "LAMA"
                N = {12, 20, 29, 33, 40}
            Case "MICRO"
                N = {11, 21, 30, 36, 41}
            Case "QUADRADA"
                N = {10, 22, 28, 37, 42}
            Case "RAIZ"
                N = {9, 23, 26, 35, 43}
        End Select

        Select Case Tipo
            Case "EST"
                res = N(0)
            Case "ENT"
                res = N(1)
            Case "SOL"
                res = N(2)
            Case "COMP"
                res = N(3)
            Case "TRAC"
                res = N(4)
        End Select

        Return res

    End Function

    '----------------------------------------------------------------------------------------
    'ALTERA O NOME DA COLUNA DOS COMBOBOX NO ESTADO DE ENTRADA
    '----------------------------------------------------------------------------------------
    Private Sub Altera_DGVComboBox_Rotulo_Estaca(ByVal N As Integer, ByVal Tipo_Estaca As String)

        ' Rebuilds the choices in column 0 of the type's entry grid. For any type not listed,
        ' dgvcolCB stays Nothing and the Clear call fails.
        Dim dgvcolCB As DataGridViewComboBoxColumn

        Select Case Tipo_Estaca
            Case "BROCA"
                dgvcolCB = ENT_BROCADataGridView.Columns(0)
            Case "HELICE"
                dgvcolCB = ENT_HELICEDataGridView.Columns(0)
            Case "VAZADA"
                dgvcolCB = ENT_VAZADADataGridView.Columns(0)
            Case "LAMA"
                dgvcolCB = ENT_LAMADataGridView.Columns(0)
            Case "MICRO"
                dgvcolCB = ENT_MICRODataGridView.Columns(0)
            Case "QUADRADA"
                dgvcolCB = ENT_QUADRADADataGridView.Columns(0)
            Case "RAIZ"
                dgvcolCB = ENT_RAIZDataGridView.Columns(0)
        End Select

        dgvcolCB.Items.Clear()
        For Each item In Lista_Rotulo(N)
            dgvcolCB.Items.Add(item)
        Next
        ' The trailing empty entry lets a cell be set back to blank.
        dgvcolCB.Items.Add("")

    End Sub

    Private Function Lista_Rotulo(ByVal N As Integer)

        ' Returns a deferred query over column 0 of table N. It is evaluated only when the caller
        ' enumerates it, so it reflects the table's rows at that moment.
        Dim da = From row In Me.BANCO_DE_DADOS.Tables(N) Select row(0)
        Return da

    End Function
    '---------------------------------------------------------------------------------------
    'CALCULAR

    Private Sub CALCULAR(ByVal Tipo As String)

        Dim specSafetyRadio_N_de_col, specSafetyRadio_N_PR, specSafetyRadio_N_PL, specSafetyRadio_N_A As Integer 'variável das colunas donde os coeficientes estão
        Dim N_PONTAL_estaca As Object
        Dim N_A_estaca As Object

        'Linha onde começa o LOOP DE CÁLCULO
        DEFINICOES_BLOCO(44, PILARES_CARGAS_DGV_BROCA, DEF_BLOCODataGridView, BLOCO_2DataGridView, BLOCO_3_T_1DataGridView,
                         BLOCO_3_T_2DataGridView, BLOCO_4DataGridView, BLOCO_5_T_1DataGridView, BLOCO_5_T_2DataGridView,
                         BLOCO_6DataGridView, BLOCO_7DataGridView, BLOCO_8DataGridView, BLOCO_DUPLADataGridView, BLOCO_9DataGridView)

        Altera_DGVComboBox_Rotulo_Estaca(ET(Tipo, "EST"), Tipo)

        ' These are running totals of the six hole grids' row counts. n_furoK is where hole K's
        ' results start, and dim_tab is the overall total. Example: 10 and 12 rows put hole 1 at
        ' rows 10 to 21. ZalsaVan indexes by the data tables, so grid and table row counts must
        ' agree.
        Dim n_furo1 As Integer = FURO_01DataGridView.Rows.Count
        Dim n_furo2 As Integer = n_furo1 + FURO_02DataGridView.Rows.Count
        Dim n_furo3 As Integer = n_furo2 + FURO_03DataGridView.Rows.Count
        Dim n_furo4 As Integer = n_furo3 + FURO_04DataGridView.Rows.Count
        Dim n_furo5 As Integer = n_furo4 + FURO_05DataGridView.Rows.Count
        Dim dim_tab As Integer = n_furo5 + FURO_06DataGridView.Rows.Count

        ' Pads the type's ENT and SOL tables until each has at least as many rows as
        ' PILARES_CARGAS. Tables that are already large enough are left unchanged.
        If Me.BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > Me.BANCO_DE_DADOS.Tables(ET(Tipo, "ENT")).Rows.Count _
            Or Me.BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > Me.BANCO_DE_DADOS.Tables(ET(Tipo, "SOL")).Rows.Count Then

            While Me.BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > Me.BANCO_DE_DADOS.Tables(ET(Tipo, "ENT")).Rows.Count
                Me.BANCO_DE_DADOS.Tables(ET(Tipo, "ENT")).Rows.Add()
            End While

            While Me.BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > Me.BANCO_DE_DADOS.Tables(ET(Tipo, "SOL")).Rows.Count
                Me.BANCO_DE_DADOS.Tables(ET(Tipo, "SOL")).Rows.Add()
            End While

        End If

        Dim N_FUROS(5) As Object
        N_FUROS = {FURO_01DataGridView, FURO_02DataGridView, FURO_03DataGridView, FURO_04DataGridView, FURO_05DataGridView, FURO_06DataGridView}
        Dim ncount(5) As UInteger
        ' ncount(k) is the starting result row for hole k, taken from the running totals above.
        ncount = {0, n_furo1, n_furo2, n_furo3, n_furo4, n_furo5}

        'Chamada das Rotinas do ZalsaVan
        '-------------------------------------------------------------------------------------------------
        Select Case Tipo

            Case "BROCA"
                ' Each type uses its own group of three consecutive COEFICIENTES columns, in alfa,
                ' beta, K order. These are passed as coef_alfa, coef_beta and coef_k.
                specSafetyRadio_N_de_col = 1 'qual a área 1 a 5 - Tabelas do banco recupera posição que guarda e N_PL, N_A, N_PR
                specSafetyRadio_N_PR = 2
                specSafetyRadio_N_A = 3

                ' The _L checkbox goes to ZalsaVan's ck_lateral parameter and the _P checkbox to
                ' ck_ponta. For any other Tipo, both stay Nothing and the column indices stay 0.
                N_PONTAL_estaca = CKB_BROCA_L
                N_A_estaca = CKB_BROCA_P

                Call CALCULO_AREA(EST_BROCADataGridView, "BROCA") ' ZERAR ÁREA


            Case "HELICE"
                specSafetyRadio_N_de_col = 4 'qual a área 1 a 5 - Tabelas do banco recupera posição que guarda e N_PL, N_A, N_PR
                specSafetyRadio_N_PR = 5
                specSafetyRadio_N_A = 6

                N_PONTAL_estaca = CKB_HELICE_L
                N_A_estaca = CKB_HELICE_P

                Call CALCULO_AREA(EST_HELICEDataGridView, "HELICE") ' ZERAR ÁREA

            Case "QUADRADA"
                specSafetyRadio_N_de_col = 7 'qual a área 1 a 5 - Tabelas do banco recupera posição que guarda e N_PL, N_A, N_PR
                specSafetyRadio_N_PR = 8
                specSafetyRadio_N_A = 9

                N_PONTAL_estaca = CKB_QUADRADA_L
                N_A_estaca = CKB_QUADRADA_P

                Call CALCULO_AREA(EST_QUADRADADataGridView, "QUADRADA") ' ZERAR ÁREA

            Case "VAZADA"
                specSafetyRadio_N_de_col = 10 'qual a área 1 a 5 - Tabelas do banco recupera posição que guarda e N_PL, N_A, N_PR
                specSafetyRadio_N_PR = 11
                specSafetyRadio_N_A = 12

                N_PONTAL_estaca = CKB_VAZADA_L
                N_A_estaca = CKB_VAZADA_P

                Call CALCULO_AREA(EST_VAZADADataGridView, "VAZADA") ' ZERAR ÁREA


            Case "RAIZ"
                specSafetyRadio_N_de_col = 13 'qual a área 1 a 5 - Tabelas do banco recupera posição que guarda e N_PL, N_A, N_PR
                specSafetyRadio_N_PR = 14
                specSafetyRadio_N_A = 15

                N_PONTAL_estaca = CKB_RAIZ_L
                N_A_estaca = CKB_RAIZ_P

                Call CALCULO_AREA(EST_RAIZDataGridView, "RAIZ") ' ZERAR ÁREA

            Case "LAMA"
                specSafetyRadio_N_de_col = 16 'qual a área 1 a 5 - Tabelas do banco recupera posição que guarda e N_PL, N_A, N_PR
                specSafetyRadio_N_PR = 17
                specSafetyRadio_N_A = 18

                N_PONTAL_estaca = CKB_LAMA_L
                N_A_estaca = CKB_LAMA_P

                Call CALCULO_AREA(EST_LAMADataGridView, "LAMA") ' ZERAR ÁREA

            Case "MICRO"
                specSafetyRadio_N_de_col = 19 'qual a área 1 a 5 - Tabelas do banco recupera posição que guarda e N_PL, N_A, N_PR
                specSafetyRadio_N_PR = 20
                specSafetyRadio_N_A = 21

                Call CALCULO_AREA(EST_MICRODataGridView, "MICRO") ' ZERAR ÁREA
                N_PONTAL_estaca = CKB_MICRO_L
                N_A_estaca = CKB_MICRO_P

        End Select
        '----------====----------------------------------------------------------------------------------------
        '----------====----------------------------------------------------------------------------------------
        '----------====----------------------------------------------------------------------------------------

        For cont_tab = 0 To 5

            ' Holes whose grid is empty are skipped, so their offsets still count but nothing is
            ' written for them.
            If N_FUROS(cont_tab).Rows.Count() <> 0 Then Call ZalsaVan(Tipo, cont_tab, dim_tab, specSafetyRadio_N_de_col, specSafetyRadio_N_PR, specSafetyRadio_N_A, N_PONTAL_estaca, N_A_estaca, ncount(cont_tab))

        Next

        ' The message is shown once, after all six holes have been processed.
        MsgBox("CÁLCULO EFETUADO!!!")

    End Sub

End Class
