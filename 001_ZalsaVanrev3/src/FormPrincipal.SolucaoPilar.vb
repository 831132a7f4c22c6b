' Picks, for one pillar row, the cheapest pairing of a pile-cap layout (a DEF_BLOCO row) and a
' pile size (a row of the EST table that ET gives for TIPO_ESTACA). For each layout the method
' works out the largest and smallest pile load, VAMX and VAMN, from the row's vertical load and
' two moments. For each pile size it then checks those loads against tabulated capacities (D2) and
' against structural resistances (D1), and prices the candidate. Every candidate that passes both
' checks is stored in Matriz_Calc and printed through TX, and the cheapest one is remembered.
' Afterwards the best candidate is written into row I_PILAR of DGV_SOL, or zero placeholders are
' written when nothing passed.
Partial Public Class FormPrincipal
    Inherits Form

    ''' <summary>
    ''' TIPO_ESTACA chooses the coefficient row and, through ET, the EST, ENT, COMP and TRAC tables.
    ''' I_PILAR is used as the same row index in PILARES_CARGAS, in the ENT table and in DGV_SOL.
    ''' DGV_SOL is late-bound, so it only needs Rows(i).Cells(j).Value with cells 0 to 6.
    ''' </summary>
    Private Sub SOLUCAO_1P(ByVal TIPO_ESTACA As String, ByVal I_PILAR As Integer, ByVal DGV_SOL As Object)

        ''''''PARAMETROS==============================================================================================================
        Dim d As Double
        ' Con counts stored candidates and is the next free row of Matriz_Calc. Con1 is reused as
        ' the third pile load of the BL3_T1 layout.
        Dim Con As Integer, Con1 As Double
        Dim TIP_EST As Double
        Dim I_COEFIC As Integer
        Dim TIP_BL As Integer
        Dim p_x As Double, p_y As Double
        Dim y As Integer, x As Integer
        Dim ROW_INICIO As Integer, ROW_FIM As Integer
        Dim A As Double, B As Double, C As Double

        ''''''FUNÇÃO OBJETIVO =========================================================================================================
        Dim FO As Double '============== FUNÇÃO OBJETIVO
        Dim cp As Double
        ''''''GEOMETRIA DO BLOCO======================================================================================================
        Dim ALTURA_BLOCO As Double
        Dim COMP_CA As Double
        Dim COMP_ESTA As Double
        Dim COMP_BRAÇO As Double

        '''CAPACIDADE DE CARGA DA ESTACA==============================================================================================
        Dim RK As Double
        Dim QK As Double
        Dim QS As Double
        ''''EMBUTIMENTO DA ESTACA NO BLOCO=================================================================================================================================================================
        Dim embu_estaca As Double
        Dim PRECO As Double
        Dim I_PILAR_Bah As Double
        Dim diame As Double

        ''''TENSÕES ADMISSÍVEIS===========================================================================================================================================================================
        Dim VAMX As Double
        Dim VAMN As Double
        Dim TEN_ADM_1 As Integer, TEN_ADM_2 As Integer, TEN_ADM_3 As Integer
        Dim ABA_PILARES As Integer, ABA_Def_estacas As Integer
        Dim ABA_ESTACAS As Integer
        Dim ABA_BLOCOS As Integer
        Dim ABA_Coef_segur As Integer
        Dim ABA_Defini As Integer
        Dim n_estacas_res_Linha_E As Integer, n_estacas_res_Linha_T As Integer, n_estacas_res As Integer
        Dim ROW_INI_ESTACA As Integer, ROW_FIM_ESTACA As Integer, ROW_INI_BLOCOS As Integer, ROW_FIM_BLOCOS As Integer
        Dim ROW_INI_PILAR As Integer, ROW_FIM_PILAR As Integer
        Dim BETA_BI As Integer, BETA_ES As Integer
        ' Holds one row per passing candidate, with columns 0 to 13 filled, for up to 100001
        ' candidates across all layouts and pile sizes.
        Dim Matriz_Calc(100000, 15) As Double
        Dim estacas(,) As Double
        Dim TENSAO_ADM_1 As Double, TENSAO_ADM_2 As Double, TENSAO_ADM_3 As Double, COEF_SEGU_1 As Double, COEF_SEGU_2 As Double, COEF_SEGU_3 As Double
        Dim coluna_blocos As Integer, COLUNA_ESTACA As Integer, ROTULA As Integer
        Dim FSG As Double, FO_MIN As Double
        Dim Solucao As Integer, Lin_resp As Integer, iQTD As Integer
        Dim compri As String, Tipos_blocos As String, Tipos_estacas As String
        Dim PT As Double, RK_R As Double, PME As Double, RK_E As Double, NRE As Double, NGT As Double

        Dim X0 As Object
        Dim X1 As Double, X2 As Double, X3 As Double, X4 As Double, D1 As Double, D2 As Double, D3 As Double, D4 As Double, RV_1 As Double, RV_2 As Double, R_x As Double, R_y As Double, VAM1 As Double, VAM2 As Double, VAM3 As Double
        Dim COMP_PREÇO As Double, COEF_COM_AC As Double, COEF_COMP_CO As Double, PRECO_ESTACA As Double
        Dim EST_01 As Double, EST_02 As Double, EST_03 As Double, EST_04 As Double, EST_05 As Double, EST_06 As Double
        Dim FSE As Double

        Dim RK_COMP As Integer
        Dim RK_TRAC As Integer

        Dim COMP As Integer
        ''''''PASSANDO OS VALORES PARA AS VARIAVEIS
        ''''''ZERANDO OS CONTADORES
        Con = 0
        ' Solucao starts at -1, so after n stored candidates it equals n - 1; a value of zero or
        ' more means at least one candidate passed.
        Solucao = -1
        ' This placeholder is replaced by the first stored candidate, because that candidate's
        ' cost beats the initial FO of 9.99E+32.
        Lin_resp = 99999999
        ''''=======VARIAVEIS COM ENTRADA NO BANCO DE DADOS===================================================================================================================================================
        diame = CType(BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(4), Integer)

        'VERIFICANDO SE OS COMPRIMENTOS SÃO NULOS
        If IsDBNull(BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(1)) Then
            ' A null column becomes zero. Column 1 (printed as Carga in the header) becomes p_y,
            ' column 2 (Mx) becomes p_x and column 3 (My) becomes d.
            p_y = 0
        Else
            p_y = CType(BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(1), Double)
        End If
        If IsDBNull(BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(2)) Then
            p_x = 0
        Else
            p_x = CType(BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(2), Double)
        End If
        If IsDBNull(BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(3)) Then
            d = 0
        Else
            d = CType(BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(3), Double)
        End If

        ''''''COLUNA DE tens adm estacas============================================
        TEN_ADM_1 = 3
        TEN_ADM_2 = 2
        ''''''COLUNA DE coef de segurança
        Select Case TIPO_ESTACA
            Case "BROCA"
                I_COEFIC = 0
            Case "HELICE"
                I_COEFIC = 1
            Case "QUADRADA"
                I_COEFIC = 2
            Case "VAZADA"
                I_COEFIC = 3
                TEN_ADM_1 = 4
                TEN_ADM_2 = 3
            Case "RAIZ"
                I_COEFIC = 4
            Case "LAMA"
                I_COEFIC = 5
            Case "MICRO"
                I_COEFIC = 6
        End Select
        ''''''PASSANDO OS COEFICIENTES DE SEGURANÇA
        COEF_SEGU_1 = CType(BANCO_DE_DADOS.COEFICIENTE_SEGURANCA.Rows(I_COEFIC).Item(1), Double)
        COEF_SEGU_3 = CType(BANCO_DE_DADOS.COEFICIENTE_SEGURANCA.Rows(I_COEFIC).Item(2), Double)
        COEF_SEGU_2 = CType(BANCO_DE_DADOS.COEFICIENTE_SEGURANCA.Rows(I_COEFIC).Item(3), Double)
        '''=====VALIDANDO O PILAR====================================================================================================================================================
        If IsDBNull(BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows(I_PILAR).Item(0)) Then
            ROW_INI_PILAR = 0
            ROW_FIM_PILAR = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows.Count - 1
        Else
            For X_EST As Object = 0 To BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows.Count - 1
                If BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows(X_EST).Item(0) = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows(I_PILAR).Item(0) Then
                    ROW_INI_PILAR = X_EST
                    ROW_FIM_PILAR = X_EST
                End If
            Next
        End If
        n_estacas_res_Linha_E = ROW_FIM_PILAR - ROW_INI_PILAR
        ''''=======VALIDANDO O PILAR_BAH======================================================================================================================================================
        If IsDBNull(BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows(I_PILAR).Item(2)) Then
            ROW_INI_BLOCOS = 0
            ROW_FIM_BLOCOS = BANCO_DE_DADOS.DEF_BLOCO.Rows.Count - 1
        Else
            y = 0
            For x = 0 To BANCO_DE_DADOS.DEF_BLOCO.Rows.Count - 1
                If BANCO_DE_DADOS.DEF_BLOCO.Rows(x).Item(2) = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows(I_PILAR).Item(2) Then
                    If y = 0 Then
                        ROW_INI_BLOCOS = (x)
                    End If
                    y = y + 1
                End If
                ROW_FIM_BLOCOS = ROW_INI_BLOCOS + y - 1
            Next
        End If
        '''''''ZERANDO A FUNÇÃO OBJETIVO
        FO = 9.99E+32
        COMP = ROW_FIM_BLOCOS - ROW_INI_BLOCOS
        TX(vbCrLf & vbTab & String.Format("{0,-5}", "-------------------------------------------------------------------------------------------------------------------------------"))
        TX(vbTab & String.Format("{0,-3} {1,-8} {2,-8} {3,-8} {4,-8} {5,-8} {6,-8} {7,-8}",
           "PILAR : ", BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(0),
           "Carga : ", BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(1),
           "Mx : ", BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(2),
           "My : ", BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(3)))
        TX(vbTab & String.Format("{0,-5}", "-------------------------------------------------------------------------------------------------------------------------------"))
        TX(vbTab & String.Format("{0,-5}|{1,-3}|{2,-8}|{3,-8}|{4,-8}|{5,-8}|{6,-8}|{7,-8}|{8,-8}|{9,-8}|{10,-8}|{11,-8}|{12,-8}|{13,-8}|{14,-8}|",
           "PILAR", "CON", "BLOCO", "VMAX", "VMIN", "ROT_EST", "QK", "QS", "EMBUT", "PRECO", "QTD", "RESIS_C", "RESIS_T", "FSG", "FSE"))
        ' Outer loop over layouts; each layout passing the VAMX test is crossed with every pile
        ' size of the inner loop.
        For x = ROW_INI_BLOCOS To ROW_FIM_BLOCOS
            ReDim estacas(n_estacas_res_Linha_E, COMP)
            VAMX = 0
            ''''''PASSANDO A ESPESSURA DO BLOCO
            ALTURA_BLOCO = CType(BANCO_DE_DADOS.DEFINICOES.Rows(I_COEFIC).Item(3), Double)
            '''''''''PASSANDO COMPRIMENTO DE DISTRIBUIÇÃO
            COMP_CA = CType(BANCO_DE_DADOS.DEF_BLOCO.Rows(x).Item(4), Double)
            ' Column 3 enters twice: scaled by 2.5 it is added to p_y as extra vertical load, and
            ' unscaled (A) it enters the cost. Example: 10 gives COMP_BRAÇO = 25.
            COMP_BRAÇO = BANCO_DE_DADOS.DEF_BLOCO.Rows(x).Item(3) * 2.5
            A = CType(BANCO_DE_DADOS.DEF_BLOCO.Rows(x).Item(3), Double)
            Tipos_blocos = CType(BANCO_DE_DADOS.DEF_BLOCO.Rows(x).Item(0), String)
            ' BL2 and BL3_T2 are evaluated only when p_x is 0, and BL1 also needs d = 0. Otherwise
            ' their VAMX stays 0 and the row is skipped. Example for BL2: p_y 100, COMP_BRAÇO 20,
            ' d 30 and COMP_CA 1.5 give 60 ± 20, so VAMX = 80 and VAMN = 40.
            If p_x = 0 Then
                If Tipos_blocos = "BL2" Then
                    TIP_BL = 2
                    VAMX = (p_y + COMP_BRAÇO) / 2 + d / COMP_CA
                    VAMN = (p_y + COMP_BRAÇO) / 2 - d / COMP_CA
                End If
                '''BL3
                If Tipos_blocos = "BL3_T2" Then
                    TIP_BL = 3
                    VAMX = (p_y + COMP_BRAÇO) / 3 + d / COMP_CA
                    VAMN = (p_y + COMP_BRAÇO) / 3 - d / COMP_CA
                End If
                If d = 0 Then
                    If Tipos_blocos = "BL1" Then
                        TIP_BL = 1
                        ' For BL1 the smaller value drops p_y and keeps only COMP_BRAÇO.
                        VAMX = (p_y + COMP_BRAÇO)
                        VAMN = 0 + COMP_BRAÇO
                    End If

                End If
            End If
            ' Three pile loads are computed: VAM1, VAM2 and Con1. VAMX takes the largest and VAMN
            ' the smallest, each through two pairwise comparisons via VAM3.
            If Tipos_blocos = "BL3_T1" Then
                TIP_BL = 3
                VAM1 = (p_y + COMP_BRAÇO) / 3 - p_x / (0.866 * COMP_CA)
                VAM2 = ((p_y + COMP_BRAÇO) / 3 + p_x / (1.732 * COMP_CA)) - (d / COMP_CA)
                Con1 = ((p_y + COMP_BRAÇO) / 3 + p_x / (1.732 * COMP_CA)) + (d / COMP_CA)
                If VAM1 > VAM2 Then
                    VAM3 = VAM1
                Else
                    VAM3 = VAM2
                End If
                If VAM3 > Con1 Then
                    VAMX = VAM3
                Else
                    VAMX = Con1
                End If
                If VAM1 < VAM2 Then
                    VAM3 = VAM1
                Else
                    VAM3 = VAM2
                End If
                If VAM3 < Con1 Then
                    VAMN = VAM3
                Else
                    VAMN = Con1
                End If
            End If
            '''BL4
            If Tipos_blocos = "BL4" Then
                TIP_BL = 4
                ' Both moments are summed and spread over 2 * COMP_CA. Example: p_y 200,
                ' COMP_BRAÇO 40, d 30, p_x 30 and COMP_CA 1.5 give 60 ± 20.
                VAMX = (p_y + COMP_BRAÇO) / 4 + (d + p_x) / (2 * COMP_CA)
                VAMN = (p_y + COMP_BRAÇO) / 4 - (d + p_x) / (2 * COMP_CA)
            End If
            '''BL5
            If Tipos_blocos = "BL5_T1" Then
                TIP_BL = 5
                ' With d = 0 and a positive p_x the ratio is positive infinity, so the first
                ' branch is taken. With both zero the ratio is NaN, the comparison is false and
                ' the else branch is taken.
                If p_x / d >= 4.813 Then
                    VAMX = (p_y + COMP_BRAÇO) / 5 + (2 * p_x + 1.923 * d) / (5 * COMP_CA)
                    VAMN = (p_y + COMP_BRAÇO) / 5 - (2 * p_x - 1.923 * d) / (5 * COMP_CA)
                Else
                    VAMX = (p_y + COMP_BRAÇO) / 5 + (2 * p_x + 1.923 * d) / (5 * COMP_CA)
                    VAMN = (p_y + COMP_BRAÇO) / 5 - (p_x + 2.89 * d) / (5 * COMP_CA)
                End If
            End If
            If Tipos_blocos = "BL5_T2" Then
                TIP_BL = 5
                VAMX = (p_y + COMP_BRAÇO) / 5 + (p_x + d) / (2.828 * COMP_CA)
                VAMN = (p_y + COMP_BRAÇO) / 5 - (p_x + d) / (2.828 * COMP_CA)
            End If
            '''BL6
            If Tipos_blocos = "BL6" Then
                TIP_BL = 6
                VAMX = (p_y + COMP_BRAÇO) / 6 + (1.5 * p_x + 2 * d) / (6 * COMP_CA)
                VAMN = (p_y + COMP_BRAÇO) / 6 - (1.5 * p_x + 2 * d) / (6 * COMP_CA)
            End If
            '''BL7
            If Tipos_blocos = "BL7" Then
                TIP_BL = 7
                ' The same Double rules as for BL5_T1 apply when d is 0.
                If p_x / d >= 0.5767 Then
                    VAMX = (p_y + COMP_BRAÇO) / 7 + (1.732 * p_x + d) / (6 * COMP_CA)
                    VAMN = (p_y + COMP_BRAÇO) / 7 - (1.732 * p_x + d) / (6 * COMP_CA)
                Else
                    VAMX = (p_y + COMP_BRAÇO) / 7 + d / (3 * COMP_CA)
                    VAMN = (p_y + COMP_BRAÇO) / 7 - d / (3 * COMP_CA)
                End If
            End If
            '''BL8
            If Tipos_blocos = "BL8" Then
                TIP_BL = 8
                VAMX = (p_y + COMP_BRAÇO) / 8 + (1.257 * p_x + 1.886 * d) / (8 * COMP_CA)
                VAMN = (p_y + COMP_BRAÇO) / 8 - (1.257 * p_x + 1.886 * d) / (8 * COMP_CA)
            End If
            If Tipos_blocos = "BL8_T2" Then
                TIP_BL = 8
                VAMX = (p_y + COMP_BRAÇO) / 8 + (1.2 * p_x + 2 * d) / (8 * COMP_CA)
                VAMN = (p_y + COMP_BRAÇO) / 8 - (1.2 * p_x + 2 * d) / (8 * COMP_CA)
            End If
            '''BL9
            If Tipos_blocos = "BL9" Then
                TIP_BL = 9
                VAMX = (p_y + COMP_BRAÇO) / 9 + (p_x + d) / (6 * COMP_CA)
                VAMN = (p_y + COMP_BRAÇO) / 9 - (p_x + d) / (6 * COMP_CA)
            End If
            ' VAMX is set to 0 for each block row, so a block type that no layout formula
            ' above matches is skipped.
            If VAMX = 0 Then
                Continue For
            End If
            ''''CÁLCULO DOS ESFOÇOS NAS LINHAS E O NÚMERO DE ESTACAS POR LINHA=====================================================================================================================================
            TX(vbTab & String.Format("{0,-5}", "-------------------------------------------------------------------------------------------------------------------------------"))
            ' Inner loop over the chosen EST rows. y_est also selects the capacity column y_est +
            ' 2 in the COMP and TRAC tables, so those columns must follow EST row order.
            For y_est As Integer = ROW_INI_PILAR To ROW_FIM_PILAR
                Tipos_estacas = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).rows(y_est).item(0)
                ' TIP_EST is read from column 3, or 4 for VAZADA. RK is PT percent of it. Example:
                ' PT 1 and TIP_EST 400 give RK = 4.
                TIP_EST = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).rows(y_est).item(TEN_ADM_1)
                PT = BANCO_DE_DADOS.COEFICIENTE_SEGURANCA.Rows(I_COEFIC).Item(4)
                RK = (PT / 100) * TIP_EST
                ' 0.7142857142857143 is 1/1.4, applied to both terms of RK_R, while RK_E keeps
                ' only the RK term.
                RK_R = 0.7142857142857143 * ((0.85 * COEF_SEGU_3 * TIP_EST * 100 / COEF_SEGU_1) + 50000 * RK / COEF_SEGU_2)
                ' RK_E is the resistance that VAMN is checked against, using its absolute value in
                ' D1.
                RK_E = 0.7142857142857143 * (50000 * RK / COEF_SEGU_2)
                QK = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows(y_est).Item(TEN_ADM_2)
                ' A pile size gets tabulated capacities only when 2.5 times EST column 1, divided
                ' by 100, is at most COMP_CA. Example: 40 gives 1.0, which passes for COMP_CA 1.5.
                X0 = 2.5 * BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows(y_est).Item(1) / 100
                If X0 <= COMP_CA Then
                    ' When ENT column 1 is null, the pile count is chosen from the COMP table:
                    ' take the last row whose capacity (column y_est + 2) is below VAMX, then the first row after
                    ' it with a larger count. With no row below VAMX, the first row is taken.
                    If IsDBNull(BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows(I_PILAR).Item(1)) Then
                        ABA_ESTACAS = ET(TIPO_ESTACA, "COMP")
                        ' LastOrDefault follows table order. When no row is below VAMX it gives 0,
                        ' so N_COMP becomes the first count above 0. Example: capacities 50, 100
                        ' and 150 for counts 1, 2 and 3 with VAMX 120 give LINHA_COMP 2, N_COMP 3
                        ' and R_COMP 150.
                        Dim LINHA_COMP As Integer = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                     Where LINHA.Item(y_est + 2) < VAMX
                                                     Select LINHA.Item(0)).LastOrDefault
                        ' When VAMX is above every capacity there is no later row, so N_COMP and
                        ' R_COMP fall to 0. R_COMP 0 then becomes 0.1 below, and the candidate is
                        ' rejected.
                        Dim N_COMP As Integer = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                 Where LINHA.Item(0) > LINHA_COMP
                                                 Select LINHA.Item(0)).ElementAtOrDefault(0)
                        ' Uses the same filter as N_COMP, so it reads the capacity of that same
                        ' row.
                        Dim R_COMP As Double = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                Where LINHA.Item(0) > LINHA_COMP
                                                Select LINHA.Item(y_est + 2)).ElementAtOrDefault(0)
                        RK_COMP = N_COMP
                        TENSAO_ADM_1 = R_COMP
                        ' A VAMN of zero or less means the least loaded pile is pulled, so its
                        ' size is checked against the TRAC table using absolute values.
                        ' Otherwise the COMP table is used again with VAMN.
                        If VAMN <= 0 Then
                            ABA_ESTACAS = ET(TIPO_ESTACA, "TRAC")
                            ' TRAC capacities are compared by absolute value. Example: VAMN -20
                            ' against capacities -10, -30 and -50 gives LINHA_TRAC at the -10 row,
                            ' and the -30 row is taken next.
                            Dim LINHA_TRAC As Integer = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                         Where Math.Abs(CDbl(LINHA.Item(y_est + 2))) < Math.Abs(VAMN)
                                                         Select LINHA.Item(0)).LastOrDefault
                            Dim N_TRAC = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                          Where LINHA.Item(0) > LINHA_TRAC
                                          Select LINHA.Item(0)).ElementAtOrDefault(0)
                            Dim R_TRAC As Double = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                    Where LINHA.Item(0) > LINHA_TRAC
                                                    Select LINHA.Item(y_est + 2)).ElementAtOrDefault(0)
                            RK_TRAC = N_TRAC
                            TENSAO_ADM_2 = R_TRAC
                        Else
                            ABA_ESTACAS = ET(TIPO_ESTACA, "COMP")
                            ' When VAMN is positive the least loaded pile is still pushed, so its
                            ' count and capacity come from COMP in the same way as for VAMX.
                            Dim LINHA_TRAC As Integer = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                         Where LINHA.Item(y_est + 2) < VAMN
                                                         Select LINHA.Item(0)).LastOrDefault
                            Dim N_TRAC = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                          Where LINHA.Item(0) > LINHA_TRAC
                                          Select LINHA.Item(0)).ElementAtOrDefault(0)
                            Dim R_TRAC As Double = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                    Where LINHA.Item(0) > LINHA_TRAC
                                                    Select LINHA.Item(y_est + 2)).ElementAtOrDefault(0)
                            RK_TRAC = N_TRAC
                            TENSAO_ADM_2 = R_TRAC
                        End If
                        ' The count must satisfy both the most and the least loaded pile, so the
                        ' larger of the two counts is kept.
                        n_estacas_res = Math.Max(RK_COMP, RK_TRAC)
                    Else
                        ' A fixed count from ENT column 1 skips the search. Both capacities are
                        ' read from rows whose column 0 equals that count exactly, and with no
                        ' such row they fall to 0.
                        n_estacas_res = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows(I_PILAR).Item(1)
                        ABA_ESTACAS = ET(TIPO_ESTACA, "COMP")
                        ' N_LINHA is not read later, but Last throws when no COMP row has a count
                        ' at or below the fixed number, which ends the method.
                        Dim N_LINHA As Integer = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                  Where LINHA.Item(0) <= n_estacas_res
                                                  Select LINHA.Item(0)).Last
                        ABA_ESTACAS = ET(TIPO_ESTACA, "COMP")
                        Dim R_COMP As Double = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                Where LINHA.Item(0) = n_estacas_res
                                                Select LINHA.Item(y_est + 2)).ElementAtOrDefault(0)
                        ABA_ESTACAS = ET(TIPO_ESTACA, "TRAC")
                        Dim R_TRAC As Double = (From LINHA In BANCO_DE_DADOS.Tables(ABA_ESTACAS).AsEnumerable()
                                                Where LINHA.Item(0) = n_estacas_res
                                                Select LINHA.Item(y_est + 2)).ElementAtOrDefault(0)
                        TENSAO_ADM_1 = R_COMP
                        TENSAO_ADM_2 = R_TRAC
                    End If
                Else
                    ' Too short a COMP_CA leaves both capacities at zero. They become 0.1 below,
                    ' so this pile size is rejected unless its loads are within 0.1.
                    TENSAO_ADM_1 = 0
                    TENSAO_ADM_2 = 0
                End If
                ' A zero capacity becomes 0.1 (-0.1 against a pulled pile, as TRAC capacities
                ' are negative) so the division below stays finite. Any pile load above 0.1
                ' then gives a ratio above 1, so the candidate is rejected.
                If TENSAO_ADM_1 = 0 Then
                    TENSAO_ADM_1 = 0.1
                End If
                If TENSAO_ADM_2 = 0 Then
                    TENSAO_ADM_2 = If(VAMN < 0, -0.1, 0.1)
                End If
                ' D2 is the larger of the two usage ratios against the tabulated capacities. A
                ' negative VAMN over a negative TRAC capacity gives a positive ratio. Example:
                ' 80/100 and -20/-50 give D2 = 0.8.
                D2 = Math.Max((VAMX / TENSAO_ADM_1), (VAMN / TENSAO_ADM_2))
                ' D1 is the same kind of ratio against RK_R and RK_E. Example: VAMX 80, RK_R 160,
                ' VAMN -20 and RK_E 100 give max(0.5, 0.2) = 0.5.
                D1 = Math.Max(VAMX / RK_R, Math.Abs(VAMN) / RK_E)
                '''''''''''''''''''''''''
                If D2 > 1 Or D1 > 1 Then
                    Continue For
                End If
                ' Cost is (A + TIP_EST * count) * ALTURA_BLOCO + count * QK. Example: A 10,
                ' TIP_EST 400, count 3, height 0.5 and QK 20 give 605 + 60 = 665.
                cp = TIP_EST * n_estacas_res
                FO_MIN = ((A + cp) * ALTURA_BLOCO) + (n_estacas_res * QK)
                ' A strict comparison keeps the earlier candidate on a tie, meaning the earlier
                ' block row and then the earlier pile row. Lin_resp records the Matriz_Calc row
                ' this candidate is about to fill.
                If FO_MIN < FO And D1 <= 1 And D2 <= 1 Then
                    FO = FO_MIN
                    Lin_resp = Con
                End If
                '''' BANCO DE DADOS
                Matriz_Calc(Con, 0) = Con
                Matriz_Calc(Con, 1) = x
                Matriz_Calc(Con, 2) = VAMX
                Matriz_Calc(Con, 3) = VAMN
                Matriz_Calc(Con, 4) = y_est
                Matriz_Calc(Con, 5) = RK_R
                Matriz_Calc(Con, 6) = RK_E
                Matriz_Calc(Con, 7) = n_estacas_res
                Matriz_Calc(Con, 8) = FO_MIN
                Matriz_Calc(Con, 9) = TIP_BL
                Matriz_Calc(Con, 10) = TENSAO_ADM_1
                Matriz_Calc(Con, 11) = TENSAO_ADM_2
                Matriz_Calc(Con, 12) = D2
                Matriz_Calc(Con, 13) = D1
                ' Header labels and values do not line up by name: ROT_EST shows the pile name, QK
                ' RK_R, QS RK_E, EMBUT the count, PRECO the cost, QTD TIP_BL, RESIS_C and RESIS_T
                ' the capacities, FSG D2 and FSE D1.
                TX(vbTab & String.Format("{0,-5}|{1,-3}|{2,-8}|{3,-8:###.00}|{4,-8:###.00}|{5,-8}|{6,-8:###.00}|{7,-8:###.00}|{8,-8}|{9,-8:#####.00}|{10,-8}|{11,-8:###.00}|{12,-8:###.00}|{13,-8:###.00}|{14,-8:###.00}|",
                   BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(0),
                   Matriz_Calc(Con, 0),
                   BANCO_DE_DADOS.DEF_BLOCO.Rows(Matriz_Calc(Con, 1)).Item(1),
                   Matriz_Calc(Con, 2),
                   Matriz_Calc(Con, 3),
                   BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows(Matriz_Calc(Con, 4)).Item(0),
                   Matriz_Calc(Con, 5),
                   Matriz_Calc(Con, 6),
                   Matriz_Calc(Con, 7),
                   Matriz_Calc(Con, 8),
                   Matriz_Calc(Con, 9),
                   Matriz_Calc(Con, 10),
                   Matriz_Calc(Con, 11),
                   Matriz_Calc(Con, 12),
                   Matriz_Calc(Con, 13)))
                ' Con and Solucao always advance together, so Lin_resp never goes beyond the last
                ' filled row.
                Con = Con + 1
                Solucao = Solucao + 1
            Next
        Next
        TX(vbCrLf & vbTab & "RESULTADO FINAL")
        ' Reached with Solucao >= 0 only if some candidate passed, and Lin_resp then points at the
        ' cheapest one.
        If Solucao >= 0 Then

            TX(String.Format(vbTab & "{0,-5}|{1,-3}|{2,-8}|{3,-8:###.00}|{4,-8:###.00}|{5,-8}|{6,-8:###.00}|{7,-8:###.00}|{8,-8}|{9,-8:#####.00}|{10,-8}|{11,-8:###.00}|{12,-8:###.00}|{13,-8:###.00}|{14,-8:###.00}|",
               BANCO_DE_DADOS.PILARES_CARGAS.Rows(I_PILAR).Item(0),
               Matriz_Calc(Lin_resp, 0),
               BANCO_DE_DADOS.DEF_BLOCO.Rows(Matriz_Calc(Lin_resp, 1)).Item(1),
               Matriz_Calc(Lin_resp, 2),
               Matriz_Calc(Lin_resp, 3),
               BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows(Matriz_Calc(Lin_resp, 4)).Item(0),
               Matriz_Calc(Lin_resp, 5),
               Matriz_Calc(Lin_resp, 6),
               Matriz_Calc(Lin_resp, 7),
               Matriz_Calc(Lin_resp, 8),
               Matriz_Calc(Lin_resp, 9),
               Matriz_Calc(Lin_resp, 10),
               Matriz_Calc(Lin_resp, 11),
               Matriz_Calc(Lin_resp, 12),
               Matriz_Calc(Lin_resp, 13)))
            ' Cell 0 gets the pile name, cell 1 the count, cell 2 the number in the layout name
            ' and cell 3 the block name from DEF_BLOCO column 1.
            DGV_SOL.Rows(I_PILAR).Cells(0).Value = BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "EST")).Rows(Matriz_Calc(Lin_resp, 4)).Item(0)
            DGV_SOL.Rows(I_PILAR).Cells(1).Value = Matriz_Calc(Lin_resp, 7)
            DGV_SOL.Rows(I_PILAR).Cells(2).Value = Matriz_Calc(Lin_resp, 9)
            ' The cost is stored as text with a currency prefix, rounded to two decimals.
            DGV_SOL.Rows(I_PILAR).Cells(6).Value = " R$ " & Math.Round(FO, 2)
            DGV_SOL.Rows(I_PILAR).Cells(3).Value = BANCO_DE_DADOS.DEF_BLOCO.Rows(Matriz_Calc(Lin_resp, 1)).Item(1)
            ' Ratios become percentage text after rounding to four decimals. Example: D2 0.83456
            ' becomes 0.8346, shown as 83.46 " % ".
            DGV_SOL.Rows(I_PILAR).Cells(4).Value = Math.Round(Matriz_Calc(Lin_resp, 12), 4) * 100 & " % "
            DGV_SOL.Rows(I_PILAR).Cells(5).Value = Math.Round(Matriz_Calc(Lin_resp, 13), 4) * 100 & " % "


        Else
            ' With no passing candidate every cell is set to 0, except the cost cell, which gets
            ' the number 1E10 rather than text.
            TX("ERRO DE CÁLCULO")
            ''''DESIGNAR VALOR
            DGV_SOL.Rows(I_PILAR).Cells(0).Value = 0
            DGV_SOL.Rows(I_PILAR).Cells(1).Value = 0
            DGV_SOL.Rows(I_PILAR).Cells(2).Value = 0
            DGV_SOL.Rows(I_PILAR).Cells(6).Value = 10000000000.0
            DGV_SOL.Rows(I_PILAR).Cells(3).Value = 0
            DGV_SOL.Rows(I_PILAR).Cells(4).Value = 0
            DGV_SOL.Rows(I_PILAR).Cells(5).Value = 0
        End If


    End Sub

End Class
