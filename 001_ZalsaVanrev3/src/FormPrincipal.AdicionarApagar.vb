' Handles the add, delete and standardise actions on the main form's pile and block tabs. Edits in
' the PAD_ controls send a pile type and a field key to Padroniza_DGV. The add buttons grow the
' PILARES_CARGAS table together with that type's ENT and SOL tables through ADICIONA_PILAR.
' APAGAR_PILAR deletes the selected pillar and the row at the same index from every non-empty
' ENT/SOL grid pair. The remaining handlers either remove one grid's selected row through its data
' source or pass a fixed integer to apaga_linhas or numero_de_linhas_bloco, and both add and
' delete depend on the pillar, ENT and SOL lists staying aligned row by row.
Imports System.Data
Imports System.Linq

Partial Public Class FormPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these grids WithEvents lets Handles clauses bind to them, and APAGAR_PILAR reads
    ''' their CurrentCell to find which pillar row to delete.
    ''' </summary>
    Friend WithEvents PILARES_CARGAS_DGV_HELICE As DataGridView
    Friend WithEvents PILARES_CARGAS_DGV_QUADRADA As DataGridView
    Friend WithEvents PILARES_CARGAS_DGV_VAZADA As DataGridView
    Friend WithEvents PILARES_CARGAS_DGV_RAIZ As DataGridView
    Friend WithEvents PILARES_CARGAS_DGV_LAMA As DataGridView

    ''' <summary>
    ''' Every PAD_ handler has this shape: the first argument picks the pile type and the second the
    ''' field (EMBUT, QTD or ROTULO). TextChanged fires on every keystroke, so Padroniza_DGV runs
    ''' once per character, including when the box is briefly empty or holds a partial number.
    ''' </summary>
    Private Sub PAD_EMBUT_BROCA_TextChanged(sender As Object, e As EventArgs) Handles PAD_EMBUT_BROCA.TextChanged
        Padroniza_DGV("BROCA", "EMBUT")
    End Sub

    Private Sub PAD_QTD_BROCA_TextChanged(sender As Object, e As EventArgs) Handles PAD_QTD_BROCA.TextChanged
        Padroniza_DGV("BROCA", "QTD")
    End Sub

    ''' <summary>
    ''' ROTULO comes from a combo box, so it reacts to a selection change rather than typing, and
    ''' setting SelectedIndex from code raises it as well.
    ''' </summary>
    Private Sub PAD_ROTULO_HELICE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PAD_ROTULO_HELICE.SelectedIndexChanged
        Padroniza_DGV("HELICE", "ROTULO")
    End Sub

    Private Sub PAD_EMBUT_HELICE_TextChanged(sender As Object, e As EventArgs) Handles PAD_EMBUT_HELICE.TextChanged
        Padroniza_DGV("HELICE", "EMBUT")
    End Sub

    Private Sub PAD_QTD_HELICE_TextChanged(sender As Object, e As EventArgs) Handles PAD_QTD_HELICE.TextChanged
        Padroniza_DGV("HELICE", "QTD")
    End Sub

    Private Sub PAD_ROTULO_VAZADA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PAD_ROTULO_VAZADA.SelectedIndexChanged
        Padroniza_DGV("VAZADA", "ROTULO")
    End Sub

    Private Sub PAD_EMBUT_VAZADA_TextChanged(sender As Object, e As EventArgs) Handles PAD_EMBUT_VAZADA.TextChanged
        Padroniza_DGV("VAZADA", "EMBUT")
    End Sub

    Private Sub PAD_QTD_VAZADA_TextChanged(sender As Object, e As EventArgs) Handles PAD_QTD_VAZADA.TextChanged
        Padroniza_DGV("VAZADA", "QTD")
    End Sub

    Private Sub PAD_ROTULO_QUADRADA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PAD_ROTULO_QUADRADA.SelectedIndexChanged
        Padroniza_DGV("QUADRADA", "ROTULO")
    End Sub

    Private Sub PAD_EMBUT_QUADRADA_TextChanged(sender As Object, e As EventArgs) Handles PAD_EMBUT_QUADRADA.TextChanged
        Padroniza_DGV("QUADRADA", "EMBUT")
    End Sub

    Private Sub PAD_QTD_QUADRADA_TextChanged(sender As Object, e As EventArgs) Handles PAD_QTD_QUADRADA.TextChanged
        Padroniza_DGV("QUADRADA", "QTD")
    End Sub

    Private Sub PAD_ROTULO_LAMA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PAD_ROTULO_LAMA.SelectedIndexChanged
        Padroniza_DGV("LAMA", "ROTULO")
    End Sub

    Private Sub PAD_EMBUT_LAMA_TextChanged(sender As Object, e As EventArgs) Handles PAD_EMBUT_LAMA.TextChanged
        Padroniza_DGV("LAMA", "EMBUT")
    End Sub

    Private Sub PAD_QTD_LAMA_TextChanged(sender As Object, e As EventArgs) Handles PAD_QTD_LAMA.TextChanged
        Padroniza_DGV("LAMA", "QTD")
    End Sub

    Private Sub PAD_ROTULO_MICRO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PAD_ROTULO_MICRO.SelectedIndexChanged
        Padroniza_DGV("MICRO", "ROTULO")
    End Sub

    Private Sub PAD_EMBUT_MICRO_TextChanged(sender As Object, e As EventArgs) Handles PAD_EMBUT_MICRO.TextChanged
        Padroniza_DGV("MICRO", "EMBUT")
    End Sub

    Private Sub PAD_QTD_MICRO_TextChanged(sender As Object, e As EventArgs) Handles PAD_QTD_MICRO.TextChanged
        Padroniza_DGV("MICRO", "QTD")
    End Sub

    Private Sub PAD_ROTULO_RAIZ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PAD_ROTULO_RAIZ.SelectedIndexChanged
        Padroniza_DGV("RAIZ", "ROTULO")
    End Sub

    Private Sub PAD_EMBUT_RAIZ_TextChanged(sender As Object, e As EventArgs) Handles PAD_EMBUT_RAIZ.TextChanged
        Padroniza_DGV("RAIZ", "EMBUT")
    End Sub

    Private Sub PAD_QTD_RAIZ_TextChanged(sender As Object, e As EventArgs) Handles PAD_QTD_RAIZ.TextChanged
        Padroniza_DGV("RAIZ", "QTD")
    End Sub

    ''' <summary>
    ''' One click on the tab strip raises both MouseClick and MouseUp, so LIBERA_CALCULO runs twice
    ''' per click and must give the same result when repeated.
    ''' </summary>
    Private Sub TABS_MouseClick(sender As Object, e As MouseEventArgs) Handles TABS.MouseClick
        LIBERA_CALCULO()
    End Sub

    Private Sub TABS_MouseUp(sender As Object, e As MouseEventArgs) Handles TABS.MouseUp
        LIBERA_CALCULO()
    End Sub

    ''' <summary>
    ''' Keeps PILARES_CARGAS and this type's ENT and SOL tables the same length. It adds a pillar
    ''' row only when neither ENT nor SOL is shorter than PILARES_CARGAS; otherwise it just pads the
    ''' shorter tables with blank rows. Example: 5 pillar rows, 4 ENT rows and 5 SOL rows take the
    ''' first branch, which adds one ENT row and no pillar, so the button has to be pressed again to
    ''' get a sixth pillar.
    ''' </summary>
    Private Sub ADICIONA_PILAR(TIPO_ESTACA As String)
        ' Or is not short-circuiting, so both table lookups run every time and each pile type
        ' string must resolve to real ENT and SOL tables.
        If BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows.Count Or BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "SOL")).Rows.Count Then
            'este trecho é para caso tenha apagado uma linha
            Do While BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows.Count
                ' Each loop adds untyped blank rows, so any column that rejects nulls or has no
                ' default would make Rows.Add throw here.
                BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows.Add()
            Loop
            Do While BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count > BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "SOL")).Rows.Count
                BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "SOL")).Rows.Add()
            Loop
        Else
            'ESTE TRECHO É PARA CASO NÃO TENHA APAGADO UMA LINHA
            BANCO_DE_DADOS.PILARES_CARGAS.Rows.Add()
            ' This branch adds one row to each table even when ENT or SOL already has more rows
            ' than PILARES_CARGAS, so any surplus is kept rather than trimmed.
            BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "ENT")).Rows.Add()
            BANCO_DE_DADOS.Tables(ET(TIPO_ESTACA, "SOL")).Rows.Add()
        End If
    End Sub

    Private Sub ADICIONA_PILAR_BROCA_Click(sender As Object, e As EventArgs) Handles ADICIONA_PILAR_BROCA.Click
        Call ADICIONA_PILAR("BROCA")
    End Sub

    Private Sub ADICIONA_PILAR_HELICE_Click(sender As Object, e As EventArgs) Handles ADICIONA_PILAR_HELICE.Click
        Call ADICIONA_PILAR("HELICE")
    End Sub

    Private Sub ADICIONA_PILAR_QUADRADA_Click(sender As Object, e As EventArgs) Handles ADICIONA_PILAR_QUADRADA.Click
        Call ADICIONA_PILAR("QUADRADA")
    End Sub

    Private Sub ADICIONA_PILAR_VAZADA_Click(sender As Object, e As EventArgs) Handles ADICIONA_PILAR_VAZADA.Click
        Call ADICIONA_PILAR("VAZADA")
    End Sub

    Private Sub ADICIONA_PILAR_RAIZ_Click(sender As Object, e As EventArgs) Handles ADICIONA_PILAR_RAIZ.Click
        Call ADICIONA_PILAR("RAIZ")
    End Sub

    Private Sub ADICIONA_PILAR_LAMA_Click(sender As Object, e As EventArgs) Handles ADICIONA_PILAR_LAMA.Click
        Call ADICIONA_PILAR("LAMA")
    End Sub

    Private Sub ADICIONA_PILAR_MICRO_Click(sender As Object, e As EventArgs) Handles ADICIONA_PILAR_MICRO.Click
        Call ADICIONA_PILAR("MICRO")
    End Sub

    ''' <summary>
    ''' Deletes the pillar under the current cell of the chosen type's grid, then removes the same
    ''' index from each ENT/SOL grid pair that has rows, whatever the pile type. Example: deleting
    ''' row 2 from the HELICE grid while ENT_BROCA has 4 rows and ENT_LAMA has none removes row 2
    ''' from both BROCA grids and leaves LAMA untouched.
    ''' </summary>
    Private Sub APAGAR_PILAR(TIPO_ESTACA As String)
        ' If TIPO_ESTACA matches none of the strings below, n_linha stays 0, no pillar is removed,
        ' and the first row is still taken from every non-empty ENT/SOL pair.
        Dim n_linha As Integer = 0

        If TIPO_ESTACA = "BROCA" Then
            ' Needs a current cell in this grid; with none selected, reading RowIndex throws
            ' before anything is removed.
            n_linha = PILARES_CARGAS_DGV_BROCA.CurrentCell.RowIndex
            PILARES_CARGAS_DGV_BROCA.DataSource.RemoveAt(n_linha)
        End If

        If TIPO_ESTACA = "HELICE" Then
            n_linha = PILARES_CARGAS_DGV_HELICE.CurrentCell.RowIndex
            PILARES_CARGAS_DGV_HELICE.DataSource.RemoveAt(n_linha)
        End If

        If TIPO_ESTACA = "VAZADA" Then
            n_linha = PILARES_CARGAS_DGV_VAZADA.CurrentCell.RowIndex
            PILARES_CARGAS_DGV_VAZADA.DataSource.RemoveAt(n_linha)
        End If

        If TIPO_ESTACA = "QUADRADA" Then
            n_linha = PILARES_CARGAS_DGV_QUADRADA.CurrentCell.RowIndex
            PILARES_CARGAS_DGV_QUADRADA.DataSource.RemoveAt(n_linha)
        End If

        If TIPO_ESTACA = "MICRO" Then
            n_linha = PILARES_CARGAS_DGV_MICRO.CurrentCell.RowIndex
            PILARES_CARGAS_DGV_MICRO.DataSource.RemoveAt(n_linha)
        End If

        If TIPO_ESTACA = "LAMA" Then
            n_linha = PILARES_CARGAS_DGV_LAMA.CurrentCell.RowIndex
            PILARES_CARGAS_DGV_LAMA.DataSource.RemoveAt(n_linha)
        End If

        If TIPO_ESTACA = "RAIZ" Then
            n_linha = PILARES_CARGAS_DGV_RAIZ.CurrentCell.RowIndex
            PILARES_CARGAS_DGV_RAIZ.DataSource.RemoveAt(n_linha)
        End If

        ' Only the ENT grid's count is checked, so the SOL grid must have at least n_linha + 1
        ' rows too. An ENT list shorter than the deleted index makes RemoveAt throw and stops the
        ' remaining pairs from being processed.
        If ENT_BROCADataGridView.Rows.Count > 0 Then
            ENT_BROCADataGridView.DataSource.RemoveAt(n_linha)
            SOL_BROCADataGridView.DataSource.RemoveAt(n_linha)
        End If

        If ENT_HELICEDataGridView.Rows.Count > 0 Then
            ENT_HELICEDataGridView.DataSource.RemoveAt(n_linha)
            SOL_HELICEDataGridView.DataSource.RemoveAt(n_linha)
        End If

        If ENT_LAMADataGridView.Rows.Count > 0 Then
            ENT_LAMADataGridView.DataSource.RemoveAt(n_linha)
            SOL_LAMADataGridView.DataSource.RemoveAt(n_linha)
        End If

        If ENT_RAIZDataGridView.Rows.Count > 0 Then
            ENT_RAIZDataGridView.DataSource.RemoveAt(n_linha)
            SOL_RAIZDataGridView.DataSource.RemoveAt(n_linha)
        End If

        If ENT_MICRODataGridView.Rows.Count > 0 Then
            ENT_MICRODataGridView.DataSource.RemoveAt(n_linha)
            SOL_MICRODataGridView.DataSource.RemoveAt(n_linha)
        End If

        If ENT_QUADRADADataGridView.Rows.Count > 0 Then
            ENT_QUADRADADataGridView.DataSource.RemoveAt(n_linha)
            SOL_QUADRADADataGridView.DataSource.RemoveAt(n_linha)
        End If

        If ENT_VAZADADataGridView.Rows.Count > 0 Then
            ENT_VAZADADataGridView.DataSource.RemoveAt(n_linha)
            SOL_VAZADADataGridView.DataSource.RemoveAt(n_linha)
        End If

    End Sub

    Private Sub APAGA_PILAR_BROCA_Click(sender As Object, e As EventArgs) Handles APAGA_PILAR_BROCA.Click
        Call APAGAR_PILAR("BROCA")
    End Sub

    Private Sub APAGA_PILAR_HELICE_Click(sender As Object, e As EventArgs) Handles APAGA_PILAR_HELICE.Click
        Call APAGAR_PILAR("HELICE")
    End Sub

    Private Sub APAGA_PILAR_QUADRADA_Click(sender As Object, e As EventArgs) Handles APAGA_PILAR_QUADRADA.Click
        Call APAGAR_PILAR("QUADRADA")
    End Sub

    Private Sub APAGA_PILAR_VAZADA_Click(sender As Object, e As EventArgs) Handles APAGA_PILAR_VAZADA.Click
        Call APAGAR_PILAR("VAZADA")
    End Sub

    Private Sub APAGA_PILAR_RAIZ_Click(sender As Object, e As EventArgs) Handles APAGA_PILAR_RAIZ.Click
        Call APAGAR_PILAR("RAIZ")
    End Sub

    Private Sub APAGA_PILAR_LAMA_Click(sender As Object, e As EventArgs) Handles APAGA_PILAR_LAMA.Click
        Call APAGAR_PILAR("LAMA")
    End Sub

    Private Sub APAGA_PILAR_MICRO_Click(sender As Object, e As EventArgs) Handles APAGA_PILAR_MICRO.Click
        Call APAGAR_PILAR("MICRO")
    End Sub

    ''' <summary>
    ''' Each Apaga button passes its own integer from 1 to 6 to apaga_linhas, and the number is the
    ''' only thing that tells the calls apart.
    ''' </summary>
    Private Sub Apaga1_Click(sender As Object, e As EventArgs) Handles Apaga1.Click
        Call apaga_linhas(1)
    End Sub

    Private Sub Apaga2_Click(sender As Object, e As EventArgs) Handles Apaga2.Click
        Call apaga_linhas(2)
    End Sub

    Private Sub Apaga3_Click(sender As Object, e As EventArgs) Handles Apaga3.Click
        Call apaga_linhas(3)
    End Sub

    Private Sub Apaga4_Click(sender As Object, e As EventArgs) Handles Apaga4.Click
        Call apaga_linhas(4)
    End Sub

    Private Sub Apaga5_Click(sender As Object, e As EventArgs) Handles Apaga5.Click
        Call apaga_linhas(5)
    End Sub

    Private Sub Apaga6_Click(sender As Object, e As EventArgs) Handles Apaga6.Click
        Call apaga_linhas(6)
    End Sub

    ''' <summary>
    ''' Each block button passes a fixed integer to numero_de_linhas_bloco. The values do not follow
    ''' button order (Btn_BL8_T2 passes 56 and Btn_BL9 passes 55), so check each button on its own
    ''' when changing them.
    ''' </summary>
    Private Sub Btn_Adc_1_Click(sender As Object, e As EventArgs) Handles Btn_Adc_1.Click
        Call numero_de_linhas_bloco(58)
    End Sub

    Private Sub Btn_BL2_Click(sender As Object, e As EventArgs) Handles Btn_BL2.Click
        Call numero_de_linhas_bloco(46)
    End Sub

    Private Sub Btn_BL3_T1_Click(sender As Object, e As EventArgs) Handles Btn_BL3_T1.Click
        Call numero_de_linhas_bloco(47)
    End Sub

    Private Sub Btn_Bl3_t2_Click(sender As Object, e As EventArgs) Handles Btn_Bl3_t2.Click
        Call numero_de_linhas_bloco(48)
    End Sub

    Private Sub Btn_BL4_Click(sender As Object, e As EventArgs) Handles Btn_BL4.Click
        Call numero_de_linhas_bloco(49)
    End Sub

    Private Sub Btn_BL5_T1_Click(sender As Object, e As EventArgs) Handles Btn_BL5_T1.Click
        Call numero_de_linhas_bloco(50)
    End Sub

    Private Sub Btn_BL5_T2_Click(sender As Object, e As EventArgs) Handles Btn_BL5_T2.Click
        Call numero_de_linhas_bloco(51)
    End Sub

    Private Sub Btn_BL6_Click(sender As Object, e As EventArgs) Handles Btn_BL6.Click
        Call numero_de_linhas_bloco(52)
    End Sub

    Private Sub Btn_BL7_Click(sender As Object, e As EventArgs) Handles Btn_BL7.Click
        Call numero_de_linhas_bloco(53)
    End Sub

    Private Sub Btn_BL8_T1_Click(sender As Object, e As EventArgs) Handles Btn_BL8_T1.Click
        Call numero_de_linhas_bloco(54)
    End Sub

    Private Sub Btn_BL8_T2_Click(sender As Object, e As EventArgs) Handles Btn_BL8_T2.Click
        Call numero_de_linhas_bloco(56)
    End Sub

    Private Sub Btn_BL9_Click(sender As Object, e As EventArgs) Handles Btn_BL9.Click
        Call numero_de_linhas_bloco(55)
    End Sub

    ''' <summary>
    ''' Untyped and late-bound: it returns whichever SOMA_ object matches the pile type string
    ''' exactly. For any other value, including different letter case, no branch assigns the result
    ''' and the function returns Nothing.
    ''' </summary>
    Function lista_soma(Tipo_Estaca)
        ' Case Is = compares with the default string comparison, so "Broca" or a string with
        ' trailing spaces falls through every case.
        Select Case Tipo_Estaca
            Case Is = "BROCA"
                lista_soma = SOMA_BROCA
            Case Is = "HELICE"
                lista_soma = SOMA_HELICE
            Case Is = "VAZADA"
                lista_soma = SOMA_VAZADA
            Case Is = "LAMA"
                lista_soma = SOMA_LAMA
            Case Is = "MICRO"
                lista_soma = SOMA_MICRO
            Case Is = "QUADRADA"
                lista_soma = SOMA_QUADRADA
            Case Is = "RAIZ"
                lista_soma = SOMA_RAIZ
        End Select
    End Function

    Private Sub Btn_Apagar_1Click(sender As Object, e As EventArgs) Handles Btn_Apagar_1.Click
        ' Needs a selected cell; with no selection CurrentCell is Nothing and reading RowIndex
        ' throws. The same precondition applies to every row-removal handler below. Rows go through
        ' the grid's data source, as .NET's Rows.RemoveAt does for a bound grid; Mono's drops only
        ' the grid row and leaves the data.
        Dim lin_ex_est As Integer = BLOCO_1DataGridView.CurrentCell.RowIndex
        BLOCO_1DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    ''' <summary>
    ''' Same pattern as Btn_Apagar_1Click, applied to the two-pile block grid: the row index comes
    ''' from the grid's current cell and the removal goes through the grid's data source.
    ''' </summary>
    Private Sub Btn_Al_2Est_Click(sender As Object, e As EventArgs) Handles Btn_Al_2Est.Click
        Dim lin_ex_est As Integer = BLOCO_2DataGridView.CurrentCell.RowIndex
        BLOCO_2DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_3Est_t1_Click(sender As Object, e As EventArgs) Handles Btn_Al_3Est_t1.Click
        Dim lin_ex_est As Integer = BLOCO_3_T_1DataGridView.CurrentCell.RowIndex
        BLOCO_3_T_1DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_3Est_t2_Click(sender As Object, e As EventArgs) Handles Btn_Al_3Est_t2.Click
        Dim lin_ex_est As Integer = BLOCO_3_T_2DataGridView.CurrentCell.RowIndex
        BLOCO_3_T_2DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_4Est_Click(sender As Object, e As EventArgs) Handles Btn_Al_4Est.Click
        Dim lin_ex_est As Integer = BLOCO_4DataGridView.CurrentCell.RowIndex
        BLOCO_4DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_5Est_t1_Click(sender As Object, e As EventArgs) Handles Btn_Al_5Est_t1.Click
        Dim lin_ex_est As Integer = BLOCO_5_T_1DataGridView.CurrentCell.RowIndex
        BLOCO_5_T_1DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_5est_t2_Click(sender As Object, e As EventArgs) Handles Btn_Al_5est_t2.Click
        Dim lin_ex_est As Integer = BLOCO_5_T_2DataGridView.CurrentCell.RowIndex
        BLOCO_5_T_2DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_6Est_Click(sender As Object, e As EventArgs) Handles Btn_Al_6Est.Click
        Dim lin_ex_est As Integer = BLOCO_6DataGridView.CurrentCell.RowIndex
        BLOCO_6DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_7Est_Click(sender As Object, e As EventArgs) Handles Btn_Al_7Est.Click
        Dim lin_ex_est As Integer = BLOCO_7DataGridView.CurrentCell.RowIndex
        BLOCO_7DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_8Est_t1_Click(sender As Object, e As EventArgs) Handles Btn_Al_8Est_t1.Click
        Dim lin_ex_est As Integer = BLOCO_8DataGridView.CurrentCell.RowIndex
        BLOCO_8DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_8Est_t2_Click(sender As Object, e As EventArgs) Handles Btn_Al_8Est_t2.Click
        ' This handler acts on BLOCO_DUPLADataGridView, not on BLOCO_8DataGridView as the button
        ' name pattern would suggest.
        Dim lin_ex_est As Integer = BLOCO_DUPLADataGridView.CurrentCell.RowIndex
        BLOCO_DUPLADataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_9Est_Click(sender As Object, e As EventArgs) Handles Btn_Al_9Est.Click
        Dim lin_ex_est As Integer = BLOCO_9DataGridView.CurrentCell.RowIndex
        BLOCO_9DataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    ''' <summary>
    ''' The EST_ handlers follow the same rule as the block handlers: the selected row is removed
    ''' from the grid's data source, and without a current cell the RowIndex read throws.
    ''' </summary>
    Private Sub Btn_Al_broca_Click(sender As Object, e As EventArgs) Handles Btn_Al_broca.Click
        Dim lin_ex_est As Integer = EST_BROCADataGridView.CurrentCell.RowIndex
        EST_BROCADataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_helice_Click(sender As Object, e As EventArgs) Handles Btn_Al_helice.Click
        Dim lin_ex_est As Integer = EST_HELICEDataGridView.CurrentCell.RowIndex
        EST_HELICEDataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_quad_Click(sender As Object, e As EventArgs) Handles Btn_Al_quad.Click
        Dim lin_ex_est As Integer = EST_QUADRADADataGridView.CurrentCell.RowIndex
        EST_QUADRADADataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_vaz_Click(sender As Object, e As EventArgs) Handles Btn_Al_vaz.Click
        Dim lin_ex_est As Integer = EST_VAZADADataGridView.CurrentCell.RowIndex
        EST_VAZADADataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_raiz_Click(sender As Object, e As EventArgs) Handles Btn_Al_raiz.Click
        Dim lin_ex_est As Integer = EST_RAIZDataGridView.CurrentCell.RowIndex
        EST_RAIZDataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_lama_Click(sender As Object, e As EventArgs) Handles Btn_Al_lama.Click
        Dim lin_ex_est As Integer = EST_LAMADataGridView.CurrentCell.RowIndex
        EST_LAMADataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_Al_micro_Click(sender As Object, e As EventArgs) Handles Btn_Al_micro.Click
        Dim lin_ex_est As Integer = EST_MICRODataGridView.CurrentCell.RowIndex
        EST_MICRODataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    Private Sub Btn_adl_solo_Click(sender As Object, e As EventArgs) Handles Btn_adl_solo.Click
        ' The table is picked by its position in the data set, not by name, so adding or
        ' reordering tables in BANCO_DE_DADOS changes which table receives the new row.
        Dim tb_solo As DataTable = BANCO_DE_DADOS.Tables(45)

        If tb_solo.Rows.Count = tb_solo.Rows.Count Then
            ' Adds a row with no values set, so the new row starts with column defaults or nulls
            ' until the user fills it in.
            tb_solo.Rows.Add()
        End If
    End Sub

    Private Sub Btn_al_solo_Click(sender As Object, e As EventArgs) Handles Btn_al_solo.Click
        ' Deletion uses the coefficients grid's current row, so the user must select a cell in
        ' that grid before clicking.
        Dim lin_ex_est As Integer = COEFICIENTESDataGridView.CurrentCell.RowIndex
        COEFICIENTESDataGridView.DataSource.RemoveAt(lin_ex_est)
    End Sub

    ''' <summary>
    ''' Both parameters are untyped and late-bound: CB needs an Items collection and Lista must be
    ''' enumerable, or the call fails at run time. Clearing first means repeated calls replace the
    ''' list instead of growing it.
    ''' </summary>
    Private Sub Altera_ComboBox(CB, Lista)
        CB.Items.Clear()
        For Each e As Object In Lista
            CB.Items.Add(e)
        Next
        ' A blank entry is always added last, so the user can pick an empty value after any list,
        ' including an empty Lista, which leaves the blank as the only item.
        CB.Items.Add("")
    End Sub
End Class
