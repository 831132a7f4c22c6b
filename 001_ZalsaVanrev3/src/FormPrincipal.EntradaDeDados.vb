' Handles data entry on the main form: buttons that run the calculation chain for each pile type,
' buttons that add rows to tables in BANCO_DE_DADOS, and keyboard filters that limit numeric
' fields to digits. The six FURO grids share one flow: a dirty-state handler commits each edit at
' once, which raises CellValueChanged, whose handler calls Copia_linhas to carry the edited value
' into the next row. Tables are reached by their integer index in BANCO_DE_DADOS (1 to 6 for the
' FURO grids, 7 to 13 for the pile types), so these numbers depend on the order the tables hold in
' that collection. Label combo boxes get their item lists on mouse release, and picking a
' PAD_ROTULO_BROCA item writes its text into every row of the matching grid through Padroniza_DGV.
Partial Public Class FormPrincipal
    Inherits Form

    ''' <summary>
    ''' The three calculate buttons run the same five calls in the same order, differing only in the
    ''' pile-type string, so a change to the chain for one type should be made to all three handlers
    ''' to keep them in step.
    ''' </summary>
    Private Sub CALCULAR_MICRO_Click(sender As Object, e As EventArgs) Handles CALCULAR_MICRO.Click
        APAGAR_COMP_TRAC("MICRO")
        CALCULAR("MICRO")
        SOLUCAO_TODOS("MICRO")
        SOMA_TOTAL("MICRO")
        LOG()
    End Sub

    Private Sub CALCULAR_RAIZ_Click(sender As Object, e As EventArgs) Handles CALCULAR_RAIZ.Click
        APAGAR_COMP_TRAC("RAIZ")
        CALCULAR("RAIZ")
        SOLUCAO_TODOS("RAIZ")
        SOMA_TOTAL("RAIZ")
        LOG()
    End Sub

    Private Sub CALCULAR_LAMA_Click(sender As Object, e As EventArgs) Handles CALCULAR_LAMA.Click
        APAGAR_COMP_TRAC("LAMA")
        CALCULAR("LAMA")
        SOLUCAO_TODOS("LAMA")
        SOMA_TOTAL("LAMA")
        LOG()
    End Sub

    '' CÓDIGO PARA REPETIR INFORMAÇÃO DE UMA CÉLULA ANTERIOR PARA A PRÓXIMA
    Public Function Copia_linhas(ByRef DGV As Object, ByVal e As DataGridViewCellEventArgs, ByVal sender As Object) As Object
        ' Column 3 is copied only when the sender's text is not empty. Column 1 is copied whenever
        ' it changes. In both cases the value goes one row down, so on the last row nothing is
        ' copied.
        If e.ColumnIndex = 3 And sender.ToString <> "" Then
            ' Rows.Count - 1 is the index of the last row, so this guard keeps e.RowIndex + 1
            ' inside the grid. Example: with 5 rows, an edit on row 3 copies to row 4, while an
            ' edit on row 4 copies nothing.
            If e.RowIndex + 1 <= DGV.Rows.Count - 1 Then
                ' Setting this cell is itself a value change on the next row, which can raise
                ' CellValueChanged again and carry the same value further down the grid.
                DGV.Rows(e.RowIndex + 1).Cells(3).Value = DGV.Rows(e.RowIndex).Cells(3).Value
            End If
        End If
        If e.ColumnIndex = 1 Then
            '' COPIA CODIGO PARA RÓTULO
            If e.RowIndex + 1 <= DGV.Rows.Count - 1 Then
                DGV.Rows(e.RowIndex + 1).Cells(1).Value = DGV.Rows(e.RowIndex).Cells(1).Value
            End If
        End If

        ' The same grid object is returned, and the handlers assign it back to their own field, so
        ' the return value adds no new object.
        Return DGV
    End Function

    Private Sub travarletra_KeyPress(sender As Object, e As KeyPressEventArgs)

        Dim Flag As Boolean = True
        ' Codes 48 to 57 are the ASCII digits 0 to 9 and code 8 is backspace. Flag is cleared only
        ' for these keys, so every other key is swallowed by setting Handled.
        If Not (e.KeyChar < Convert.ToChar(48) OrElse e.KeyChar > Convert.ToChar(57)) OrElse e.KeyChar = Convert.ToChar(8) Then
            Flag = False
        End If
        If Flag Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    '' COPIA NUMERO DE LINHAS NA TABELLA DE SONDAGEM
    Private Sub numero_de_linhas_furo(ByVal textbox As Object, ByVal t As Object)

        ' t selects the table by its index in BANCO_DE_DADOS. The buttons below pass 1 to 6, one
        ' for each FURO grid.
        Dim tb_SDG_Inicio As DataTable = BANCO_DE_DADOS.Tables.Item(t)
        Dim i As Short

        ' Val reads the text as a number, so an empty box counts as 0 and adds no rows. Rows are
        ' only ever added, never removed, when the number is lower than the row count.
        If tb_SDG_Inicio.Rows.Count < Val(textbox.Text) Then
            ' The loop starts one past the current count and passes i as the first column value of
            ' each new row, so rows keep being numbered in order. Example: with 3 rows and the
            ' text 5, rows with values 4 and 5 are added.
            For i = tb_SDG_Inicio.Rows.Count + 1 To Val(textbox.Text)
                tb_SDG_Inicio.Rows.Add(i)
            Next
        End If

    End Sub

    '' COPIA NUMERO DE LINHAS NA TABELLA DAS ESTACAS
    Private Sub numero_de_linhas_estacas(ByVal t As Object)

        Dim tb_Estaca As DataTable = BANCO_DE_DADOS.Tables.Item(t)
        ' A blank row built from the table's schema is added on each call, with no upper limit on
        ' the row count.
        Dim row As DataRow = tb_Estaca.NewRow()

        tb_Estaca.Rows.Add(row)
    End Sub

    Private Sub apaga_linhas(ByVal t As Object)

        Dim tb_Estaca As DataTable = BANCO_DE_DADOS.Tables.Item(t)
        ' Clears every row of the chosen table. The schema stays, so the row-adding methods can be
        ' used on it again.
        tb_Estaca.Rows.Clear()

    End Sub

    '' COPIA NUMERO DE LINHAS NA TABELLA DOS BLOCOS
    Private Sub numero_de_linhas_bloco(ByVal t As Object)

        Dim tb_Bloco As DataTable = BANCO_DE_DADOS.Tables.Item(t)

        ' A new row is added only while the table has fewer than 9 rows, so this method never
        ' takes the table past 9 rows. Example: at 8 rows one is added, and at 9 the call does
        ' nothing.
        If tb_Bloco.Rows.Count < 9 Then
            tb_Bloco.Rows.Add()
        End If

    End Sub

    '' COPIA NUMERO DE LINHAS NA TABELLA DOS PILARES
    Private Sub numero_de_linhas_pilares(ByVal t As Object)

        Dim tb_Pilares As DataTable = BANCO_DE_DADOS.Tables.Item(t)
        tb_Pilares.Rows.Add()

    End Sub

    '' COPIA NUMERO DE LINHAS NA TABELLA DOS PILARES
    Private Sub numero_de_linhas_pilares1(ByVal t As Object, ByVal t2 As Object)

        Dim tb_Pilares As DataTable = BANCO_DE_DADOS.Tables.Item(t)
        Dim tb_reservatorio As DataTable = BANCO_DE_DADOS.Tables.Item(t2)

        ' A row is added only when both tables have the same count. Example: at 4 and 4 the pillar
        ' table grows to 5, and another call does nothing until the reservoir table also reaches
        ' 5.
        If tb_Pilares.Rows.Count = tb_reservatorio.Rows.Count Then
            tb_Pilares.Rows.Add()
        End If

    End Sub

    Private Sub Copia_linhas_dgv1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FURO_01DataGridView.CellValueChanged

        ' Each of the six CellValueChanged handlers passes its own grid to the shared
        ' Copia_linhas, so the copy rules are kept in one place for all FURO grids.
        FURO_01DataGridView = Copia_linhas(FURO_01DataGridView, e, sender)

    End Sub

    Private Sub Copia_linhas_dgv2(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FURO_02DataGridView.CellValueChanged

        FURO_02DataGridView = Copia_linhas(FURO_02DataGridView, e, sender)

    End Sub

    Private Sub Copia_linhas_dgv3(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FURO_03DataGridView.CellValueChanged

        FURO_03DataGridView = Copia_linhas(FURO_03DataGridView, e, sender)

    End Sub

    Private Sub Copia_linhas_dgv4(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FURO_04DataGridView.CellValueChanged

        FURO_04DataGridView = Copia_linhas(FURO_04DataGridView, e, sender)

    End Sub

    Private Sub Copia_linhas_dgv5(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FURO_05DataGridView.CellValueChanged

        FURO_05DataGridView = Copia_linhas(FURO_05DataGridView, e, sender)

    End Sub

    Private Sub Copia_linhas_dgv6(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FURO_06DataGridView.CellValueChanged

        FURO_06DataGridView = Copia_linhas(FURO_06DataGridView, e, sender)

    End Sub

    Private Sub Copia_linhas_dgv_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles FURO_01DataGridView.CurrentCellDirtyStateChanged
        ' Without this commit, an edit stays pending until the cell loses focus, and
        ' CellValueChanged fires late. Committing on the dirty state makes the value reach
        ' Copia_linhas as soon as the user changes it.
        If FURO_01DataGridView.IsCurrentCellDirty Then
            FURO_01DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub Copia_linhas_dgv_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles FURO_02DataGridView.CurrentCellDirtyStateChanged
        If FURO_02DataGridView.IsCurrentCellDirty Then
            FURO_02DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub Copia_linhas_dgv_3(ByVal sender As Object, ByVal e As System.EventArgs) Handles FURO_03DataGridView.CurrentCellDirtyStateChanged
        If FURO_03DataGridView.IsCurrentCellDirty Then
            FURO_03DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub Copia_linhas_dgv_4(ByVal sender As Object, ByVal e As System.EventArgs) Handles FURO_04DataGridView.CurrentCellDirtyStateChanged
        If FURO_04DataGridView.IsCurrentCellDirty Then
            FURO_04DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub Copia_linhas_dgv_5(ByVal sender As Object, ByVal e As System.EventArgs) Handles FURO_05DataGridView.CurrentCellDirtyStateChanged
        If FURO_05DataGridView.IsCurrentCellDirty Then
            FURO_05DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub Copia_linhas_dgv_6(ByVal sender As Object, ByVal e As System.EventArgs) Handles FURO_06DataGridView.CurrentCellDirtyStateChanged
        If FURO_06DataGridView.IsCurrentCellDirty Then
            FURO_06DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub Dgv_Pds_EditingControlShowing1(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles FURO_01DataGridView.EditingControlShowing
        ' The grid reuses its editing control, so the digit filter is taken off first and
        ' attached again only when the cell being edited is in column 2.
        RemoveHandler e.Control.KeyPress, AddressOf travarletra_KeyPress
        ' CurrentCell is read from the sender, so the column test checks the grid whose editor is
        ' being shown.
        If CType(sender, DataGridView).CurrentCell.ColumnIndex = 2 Then
            AddHandler e.Control.KeyPress, AddressOf travarletra_KeyPress
        End If
    End Sub


    Private Sub Txt_limite_de_sondagemKeyPress1(sender As Object, e As KeyPressEventArgs) Handles Txt_Limite_F01.KeyPress
        ' Letters and punctuation are swallowed, while digits and control keys such as backspace
        ' pass through, so the limit text that numero_de_linhas_furo reads with Val holds only
        ' digits.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Gives FURO_02 to FURO_06 the same column 2 digit filter that FURO_01 gets through its own
    ''' handler.
    ''' </summary>
    Private Sub Dgv_Pds_EditingControlShowing2(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles FURO_02DataGridView.EditingControlShowing, FURO_03DataGridView.EditingControlShowing, FURO_04DataGridView.EditingControlShowing, FURO_05DataGridView.EditingControlShowing, FURO_06DataGridView.EditingControlShowing
        RemoveHandler e.Control.KeyPress, AddressOf travarletra_KeyPress
        If CType(sender, DataGridView).CurrentCell.ColumnIndex = 2 Then
            AddHandler e.Control.KeyPress, AddressOf travarletra_KeyPress
        End If
    End Sub

    ''' <summary>
    ''' Applies the same digit-only rule to the limit boxes of the other five FURO grids.
    ''' </summary>
    Private Sub Txt_limite_de_sondagemKeyPress2(sender As Object, e As KeyPressEventArgs) Handles Txt_Limite_F02.KeyPress, Txt_Limite_F03.KeyPress, Txt_Limite_F04.KeyPress, Txt_Limite_F05.KeyPress, Txt_Limite_F06.KeyPress
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub BTF1(sender As Object, e As EventArgs) Handles Btn_Furo1.Click
        ' Rows are added to the table first, so ALTERA_DGVCOMBOBOX_ROTULO_FURO runs on a grid that
        ' already has the new rows. Each BTF handler pairs one limit box, table index and grid,
        ' and these three must agree.
        numero_de_linhas_furo(Txt_Limite_F01, 1)
        ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_01DataGridView)
    End Sub

    Private Sub BTF2(sender As Object, e As EventArgs) Handles Btn_Furo2.Click
        numero_de_linhas_furo(Txt_Limite_F02, 2)
        ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_02DataGridView)
    End Sub

    Private Sub BTF3(sender As Object, e As EventArgs) Handles Btn_Furo3.Click
        numero_de_linhas_furo(Txt_Limite_F03, 3)
        ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_03DataGridView)
    End Sub

    Private Sub BTF4(sender As Object, e As EventArgs) Handles Btn_Furo4.Click
        numero_de_linhas_furo(Txt_Limite_F04, 4)
        ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_04DataGridView)
    End Sub

    Private Sub BTF5(sender As Object, e As EventArgs) Handles Btn_Furo5.Click
        numero_de_linhas_furo(Txt_Limite_F05, 5)
        ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_05DataGridView)
    End Sub

    Private Sub BTF6(sender As Object, e As EventArgs) Handles Btn_Furo6.Click
        numero_de_linhas_furo(Txt_Limite_F06, 6)
        ALTERA_DGVCOMBOBOX_ROTULO_FURO(FURO_06DataGridView)
    End Sub

    Private Sub Btn_Nova_broca_Click(sender As Object, e As EventArgs) Handles Btn_Nova_broca.Click
        ' Each pile-type button adds one blank row to its own table: 7 broca, 8 helice, 9 raiz, 10
        ' quadrada, 11 micro, 12 lama, 13 vazada.
        numero_de_linhas_estacas(7)
    End Sub

    Private Sub Btn_Nova_helice_Click(sender As Object, e As EventArgs) Handles Btn_Nova_helice.Click
        numero_de_linhas_estacas(8)
    End Sub

    Private Sub Btn_Nova_quadrada_Click(sender As Object, e As EventArgs) Handles Btn_Nova_quadrada.Click
        numero_de_linhas_estacas(10)
    End Sub

    Private Sub Btn_nova_vazada_Click(sender As Object, e As EventArgs) Handles Btn_nova_vazada.Click
        numero_de_linhas_estacas(13)
    End Sub

    Private Sub Btn_nova_raiz_Click(sender As Object, e As EventArgs) Handles Btn_nova_raiz.Click
        numero_de_linhas_estacas(9)
    End Sub

    Private Sub Btn_nova_lama_Click(sender As Object, e As EventArgs) Handles Btn_nova_lama.Click
        numero_de_linhas_estacas(12)
    End Sub

    Private Sub Btn_nova_micro_Click(sender As Object, e As EventArgs) Handles Btn_nova_micro.Click
        numero_de_linhas_estacas(11)
    End Sub

    '' FUNÇÃO PARA DESCPRINDO LISTAS
    Private Sub PAD_ROTULO_BROCA_MouseUp(sender As Object, e As MouseEventArgs) Handles PAD_ROTULO_BROCA.MouseUp
        ' The item list is fetched each time the mouse is released on the combo box, so it
        ' reflects the data at that moment and not at form load.
        Altera_ComboBox(PAD_ROTULO_BROCA, Lista_Rotulo(ET("BROCA", "EST")))
    End Sub

    Private Sub PAD_ROTULO_RAIZ_MouseUp(sender As Object, e As MouseEventArgs) Handles PAD_ROTULO_RAIZ.MouseUp
        Altera_ComboBox(PAD_ROTULO_RAIZ, Lista_Rotulo(ET("RAIZ", "EST")))
    End Sub

    Private Sub PAD_ROTULO_LAMA_MouseUp(sender As Object, e As MouseEventArgs) Handles PAD_ROTULO_LAMA.MouseUp
        Altera_ComboBox(PAD_ROTULO_LAMA, Lista_Rotulo(ET("LAMA", "EST")))
    End Sub

    Private Sub PAD_ROTULO_HELICE_MouseUp(sender As Object, e As MouseEventArgs) Handles PAD_ROTULO_HELICE.MouseUp
        Altera_ComboBox(PAD_ROTULO_HELICE, Lista_Rotulo(ET("HELICE", "EST")))
    End Sub

    Private Sub PAD_ROTULO_QUADRADA_MouseUp(sender As Object, e As MouseEventArgs) Handles PAD_ROTULO_QUADRADA.MouseUp
        Altera_ComboBox(PAD_ROTULO_QUADRADA, Lista_Rotulo(ET("QUADRADA", "EST")))
    End Sub

    Private Sub PAD_ROTULO_VAZADA_MouseUp(sender As Object, e As MouseEventArgs) Handles PAD_ROTULO_VAZADA.MouseUp
        Altera_ComboBox(PAD_ROTULO_VAZADA, Lista_Rotulo(ET("VAZADA", "EST")))
    End Sub

    Private Sub PAD_ROTULO_MICRO_MouseUp(sender As Object, e As MouseEventArgs) Handles PAD_ROTULO_MICRO.MouseUp
        Altera_ComboBox(PAD_ROTULO_MICRO, Lista_Rotulo(ET("MICRO", "EST")))

    End Sub

    '' PADRONIZA COLUNAS DAS CELULAS DAS GRIDVIEWS
    Private Sub Padroniza_DGV(ByVal Tipo_Estaca As String, ByVal Coluna As String)

        ' pads is replaced inside the loop by a three-element array of form controls, indexed 0
        ' rotulo, 1 embut and 2 qtd.
        Dim pads(3) As Object
        Dim c As Integer
        Dim i As Object
        Dim estaca As DataGridViewComboBoxCell
        Dim broca As DataGridViewCell

        '' ROTULO DE PADRONIZAÇÃO
        For i = 0 To Escolha_DGV(Tipo_Estaca, "ENT").RowCount - 1

            '' ROTULO DE PADRONIZAÇÃO
            Select Case Tipo_Estaca
                ' The same three-control set is rebuilt on every pass, but it depends only on
                ' Tipo_Estaca, so each row reads the same controls.
                Case "BROCA"
                    pads = {PAD_ROTULO_BROCA, PAD_EMBUT_BROCA, PAD_QTD_BROCA}
                Case "HELICE"
                    pads = {PAD_ROTULO_HELICE, PAD_EMBUT_HELICE, PAD_QTD_HELICE}
                Case "VAZADA"
                    pads = {PAD_ROTULO_VAZADA, PAD_EMBUT_VAZADA, PAD_QTD_VAZADA}
                Case "LAMA"
                    pads = {PAD_ROTULO_LAMA, PAD_EMBUT_LAMA, PAD_QTD_LAMA}
                Case "MICRO"
                    pads = {PAD_ROTULO_MICRO, PAD_EMBUT_MICRO, PAD_QTD_MICRO}
                Case "QUADRADA"
                    pads = {PAD_ROTULO_QUADRADA, PAD_EMBUT_QUADRADA, PAD_QTD_QUADRADA}
                Case "RAIZ"
                    pads = {PAD_ROTULO_RAIZ, PAD_EMBUT_RAIZ, PAD_QTD_RAIZ}
            End Select

            '' PADRONIZAÇÃO DO RÓTULO E DO BLOCO
            If Coluna = "ROTULO" Or Coluna = "BLOCO" Then
                Select Case Coluna
                    Case "ROTULO"
                        ' Cell 0 receives the rotulo value, and c picks the matching control in
                        ' pads.
                        estaca = Escolha_DGV(Tipo_Estaca, "ENT").Rows(i).Cells(0)
                        c = 0
                    Case "BLOCO"
                        estaca = Escolha_DGV(Tipo_Estaca, "ENT").Rows(i).Cells(3)
                        c = 3
                End Select

                '' Comparação para apresentar resultado do Formulário
                If pads(c).Text = "" Then
                    ' An empty control writes Nothing rather than an empty string, so the cell is
                    ' left blank instead of holding text.
                    estaca.Value = Nothing
                Else
                    estaca.Value = pads(c).Text
                End If

            End If

            '' PADRONIZAÇÃO DO EMBUT E DA QTD
            If Coluna = "EMBUT" Or Coluna = "QTD" Then
                Select Case Coluna
                    Case "EMBUT"
                        ' Cell 1 takes the embut value and cell 2 the qtd value, each from the
                        ' control at the same index in pads.
                        broca = Escolha_DGV(Tipo_Estaca, "ENT").Rows(i).Cells(1)
                        c = 1
                    Case "QTD"
                        broca = Escolha_DGV(Tipo_Estaca, "ENT").Rows(i).Cells(2)
                        c = 2
                End Select

                '' Comparação para apresentar resultado do Formulário
                If pads(c).Text = "" Then
                    broca.Value = Nothing
                Else
                    broca.Value = pads(c).Text
                End If
            End If

        Next

    End Sub

    '' PADRONIZAÇÃO EMULADA DO ROTULO DO PILAR DA BROCA

    Private Sub PAD_ROTULO_BROCA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PAD_ROTULO_BROCA.SelectedIndexChanged
        ' Choosing a label in the BROCA combo box copies that label into the first column of every
        ' row of the BROCA entry grid.
        Padroniza_DGV("BROCA", "ROTULO")
    End Sub

End Class
