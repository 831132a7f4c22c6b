''' <summary>Drives the data-entry tabs as a user would.</summary>
Friend Module Entrada

    ''' <summary>Opens the program, runs acao on it and closes it.</summary>
    Sub Programa(acao As Action(Of FormPrincipal))
        ' The Finally closes the form even when an assertion inside acao throws, so a failing test
        ' does not leave a window open for the next test.
        Dim f As FormPrincipal = Ui.AbrirPrograma()
        Try
            acao(f)
        Finally
            f.Close()
        End Try
    End Sub

    Sub Clicar(b As Button)
        ' Button.PerformClick raises Click only when the button can be selected, and a button on
        ' an unselected tab is not visible, so its tabs are brought forward first.
        Mostrar(b)
        b.PerformClick()
    End Sub

    ''' <summary>Sends a key through c's KeyPress path; True when c takes it.</summary>
    Function Aceita(c As Control, k As Char) As Boolean
        Dim e As New KeyPressEventArgs(k)
        ' OnKeyPress is protected, so it is reached by reflection with Oculto. The control's
        ' KeyPress handlers reject a key by setting Handled, which is why the result is negated.
        GetType(Control).GetMethod("OnKeyPress", Oculto).Invoke(c, {e})
        Return Not e.Handled
    End Function

    ''' <summary>Raises a mouse event (OnMouseUp, OnMouseClick) on c as a click there does.</summary>
    Sub Mouse(c As Control, evento As String)
        ' evento must name a protected Control method that takes a single MouseEventArgs; the
        ' event is one left click at point (5, 5) inside c.
        GetType(Control).GetMethod(evento, Oculto).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    ''' <summary>Types texto into cell (col, lin) of g, on its tab, and leaves the edit open.</summary>
    Sub Escrever(g As DataGridView, col As Integer, lin As Integer, texto As String)
        Mostrar(g)
        ' The grid gets focus before BeginEdit so that an editing control is created; on a
        ' read-only cell EditingControl stays Nothing and the next lines would throw.
        g.Select()
        g.CurrentCell = g(col, lin)
        g.BeginEdit(True)
        g.EditingControl.Text = texto
    End Sub

    ''' <summary>Types texto into cell (col, lin) of g and leaves the cell.</summary>
    Sub Digitar(g As DataGridView, col As Integer, lin As Integer, texto As String)
        Escrever(g, col, lin, texto)
        ' EndEdit moves the editor's text into the cell value and raises the grid's validation and
        ' end-edit events, which is where the form's handlers react.
        g.EndEdit()
    End Sub

    ''' <summary>Opens cell (col, lin) of g for editing and picks item i of its list.</summary>
    Function Escolher(g As DataGridView, col As Integer, lin As Integer, i As Integer) As ComboBox
        Mostrar(g)
        g.CurrentCell = g(col, lin)
        g.BeginEdit(True)
        ' The cast throws InvalidCastException when column col is not a combo box column. Setting
        ' SelectedIndex changes only the editor, so the caller must commit, either by EndEdit or
        ' by moving to another cell.
        Dim cb = CType(g.EditingControl, ComboBox)
        cb.SelectedIndex = i
        Return cb
    End Function

    ''' <summary>The values of column col of g, as the user sees them, joined by commas.</summary>
    Function Coluna(g As DataGridView, col As Integer) As String
        ' Each cell value is turned into text by String.Join, and DBNull comes out empty, so a
        ' blank first cell gives ",N_A,N_A". A new-row placeholder, if the grid shows one, is
        ' included too.
        Return String.Join(",", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(col).Value))
    End Function

    ''' <summary>Clicks adicionar three times, names the rows A, B and C, selects B and clicks apagar.</summary>
    Sub ApagarB(adicionar As Button, apagar As Button, g As DataGridView)
        ' "ABC"(i) is the Char A, B or C. It is typed into row i right after click i, so adicionar
        ' must append its new row at the end of g, which must start empty.
        For i = 0 To 2
            Clicar(adicionar)
            Digitar(g, 0, i, "ABC"(i))
        Next
        ' Making row B's first cell current is how the selection is made. The check then covers
        ' both the grid and its bound list, whose Count is read late-bound from DataSource.
        g.CurrentCell = g(0, 1)
        Clicar(apagar)
        Assert.Equal("A,C", Coluna(g, 0))
        Assert.Equal(2, g.DataSource.Count)
    End Sub

End Module

''' <summary>
''' Each FURO tab is driven through the same four controls: a limit box, Alterar, Apagar and the
''' grid. Every test repeats its steps on all six tabs of one open form.
''' </summary>
Public Class FurosTests

    Private Shared Function Furos(f As FormPrincipal) As (Limite As TextBox, Alterar As Button, Apagar As Button, Grade As DataGridView)()
        ' The tabs are in order, so FURO_06 comes last, and a check of BANCO_DE_DADOS.FURO_06
        ' after a loop shows that the last tab reached its own table.
        Return {(f.Txt_Limite_F01, f.Btn_Furo1, f.Apaga1, f.FURO_01DataGridView), (f.Txt_Limite_F02, f.Btn_Furo2, f.Apaga2, f.FURO_02DataGridView),
                (f.Txt_Limite_F03, f.Btn_Furo3, f.Apaga3, f.FURO_03DataGridView), (f.Txt_Limite_F04, f.Btn_Furo4, f.Apaga4, f.FURO_04DataGridView),
                (f.Txt_Limite_F05, f.Btn_Furo5, f.Apaga5, f.FURO_05DataGridView), (f.Txt_Limite_F06, f.Btn_Furo6, f.Apaga6, f.FURO_06DataGridView)}
    End Function

    <Fact>
    Public Sub AlterarCriaAsLinhasDe1AteOLimite()
        Programa(Sub(f)
                     For Each furo In Furos(f)
                         Mostrar(furo.Limite)
                         ' An empty limit must give zero rows. A limit of 3 must then rebuild the
                         ' rows numbered 1,2,3 in column 0, not add to the earlier ones.
                         furo.Limite.Text = ""
                         Clicar(furo.Alterar)
                         Assert.Equal(0, furo.Grade.RowCount)
                         furo.Limite.Text = "3"
                         Clicar(furo.Alterar)
                         Assert.Equal("1,2,3", Coluna(furo.Grade, 0))
                     Next
                     Assert.Equal(3, f.BANCO_DE_DADOS.FURO_06.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ApagarTodasAsLinhas()
        Programa(Sub(f)
                     For Each furo In Furos(f)
                         furo.Limite.Text = "4"
                         Clicar(furo.Alterar)
                         ' Apagar after four rows must empty the grid, and on the last tab the
                         ' FURO_06 table as well.
                         Clicar(furo.Apagar)
                         Assert.Equal(0, furo.Grade.RowCount)
                     Next
                     Assert.Equal(0, f.BANCO_DE_DADOS.FURO_06.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SoloENivelDaAguaEscolhidosDescemAsLinhasSeguintes()
        Programa(Sub(f)
                     For Each furo In Furos(f)
                         furo.Limite.Text = "3"
                         Clicar(furo.Alterar)
                         ' Item 3 is picked in row 0's column 3 and item 0 in row 1's column 1.
                         ' Moving to row 1 commits the first pick. The soil is expected to fill
                         ' rows 0 to 2 and N_A to fill rows 1 and 2 only, so row 0's column 1
                         ' stays blank.
                         Escolher(furo.Grade, 3, 0, 3)
                         Escolher(furo.Grade, 1, 1, 0)
                         ' Only the second pick is still open here, so this EndEdit commits it.
                         furo.Grade.EndEdit()
                         Assert.Equal("AREIA,AREIA,AREIA", Coluna(furo.Grade, 3))
                         Assert.Equal(",N_A,N_A", Coluna(furo.Grade, 1))
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub LimiteENsptSoAceitamDigitos()
        Programa(Sub(f)
                     For Each furo In Furos(f)
                         furo.Limite.Text = "1"
                         Clicar(furo.Alterar)
                         ' Each message argument names the failing control. Column 2 of the grid
                         ' must reject letters in its editing control just as the limit box does.
                         Assert.False(Aceita(furo.Limite, "a"c), furo.Limite.Name)
                         Assert.True(Aceita(furo.Limite, "7"c))
                         furo.Grade.CurrentCell = furo.Grade(2, 0)
                         furo.Grade.BeginEdit(True)
                         Assert.False(Aceita(furo.Grade.EditingControl, "a"c), furo.Grade.Name)
                         Assert.True(Aceita(furo.Grade.EditingControl, "7"c))
                         furo.Grade.EndEdit()
                     Next
                 End Sub)
    End Sub

End Class

Public Class EstacasTests

    Private Shared Function Tipos(f As FormPrincipal) As (Nova As Button, Apagar As Button, Grade As DataGridView)()
        ' MICRO comes last, so the EST_MICRO count checked after the loop reflects the final tab.
        Return {(f.Btn_Nova_broca, f.Btn_Al_broca, f.EST_BROCADataGridView), (f.Btn_Nova_helice, f.Btn_Al_helice, f.EST_HELICEDataGridView),
                (f.Btn_Nova_quadrada, f.Btn_Al_quad, f.EST_QUADRADADataGridView), (f.Btn_nova_vazada, f.Btn_Al_vaz, f.EST_VAZADADataGridView),
                (f.Btn_nova_raiz, f.Btn_Al_raiz, f.EST_RAIZDataGridView), (f.Btn_nova_lama, f.Btn_Al_lama, f.EST_LAMADataGridView),
                (f.Btn_nova_micro, f.Btn_Al_micro, f.EST_MICRODataGridView)}
    End Function

    <Fact>
    Public Sub NovaLinhaAcrescentaUmaSecao()
        Programa(Sub(f)
                     For Each t In Tipos(f)
                         Clicar(t.Nova)
                         Clicar(t.Nova)
                         Assert.Equal(2, t.Grade.RowCount)
                     Next
                     Assert.Equal(2, f.BANCO_DE_DADOS.EST_MICRO.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ApagarLinhaTiraASecaoSelecionada()
        Programa(Sub(f)
                     For Each t In Tipos(f)
                         ' ApagarB expects an empty grid at the start. Each tab's grid is
                         ' untouched until its own turn.
                         ApagarB(t.Nova, t.Apagar, t.Grade)
                     Next
                 End Sub)
    End Sub

End Class

Public Class BlocosTests

    Private Shared Function Blocos(f As FormPrincipal) As (Adicionar As Button, Apagar As Button, Grade As DataGridView)()
        ' Twelve bloco grids, each with its add and delete buttons; Btn_BL8_T2 pairs with
        ' BLOCO_DUPLADataGridView.
        Return {(f.Btn_Adc_1, f.Btn_Apagar_1, f.BLOCO_1DataGridView), (f.Btn_BL2, f.Btn_Al_2Est, f.BLOCO_2DataGridView),
                (f.Btn_BL3_T1, f.Btn_Al_3Est_t1, f.BLOCO_3_T_1DataGridView), (f.Btn_Bl3_t2, f.Btn_Al_3Est_t2, f.BLOCO_3_T_2DataGridView),
                (f.Btn_BL4, f.Btn_Al_4Est, f.BLOCO_4DataGridView), (f.Btn_BL5_T1, f.Btn_Al_5Est_t1, f.BLOCO_5_T_1DataGridView),
                (f.Btn_BL5_T2, f.Btn_Al_5est_t2, f.BLOCO_5_T_2DataGridView), (f.Btn_BL6, f.Btn_Al_6Est, f.BLOCO_6DataGridView),
                (f.Btn_BL7, f.Btn_Al_7Est, f.BLOCO_7DataGridView), (f.Btn_BL8_T1, f.Btn_Al_8Est_t1, f.BLOCO_8DataGridView),
                (f.Btn_BL8_T2, f.Btn_Al_8Est_t2, f.BLOCO_DUPLADataGridView), (f.Btn_BL9, f.Btn_Al_9Est, f.BLOCO_9DataGridView)}
    End Function

    <Fact>
    Public Sub AdicionarLinhaAteNoveLinhas()
        Programa(Sub(f)
                     For Each b In Blocos(f)
                         ' Ten clicks must still leave nine rows, so the add button has to stop
                         ' adding once nine exist.
                         For i = 1 To 10
                             Clicar(b.Adicionar)
                         Next
                         Assert.Equal(9, b.Grade.RowCount)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub CadaMedidaVaiParaOCampoDoSeuCabecalho()
        ' Header text is compared with its spaces removed. A column is skipped when its header is
        ' not in the map or the bound table lacks the field. Each matched column gets its own
        ' index typed in, so, for example, typing "2" under L (m) must reach LARGURA and no other
        ' field.
        Dim campos As New Dictionary(Of String, String) From {{"C(m)", "COMPRIMENTO"}, {"L(m)", "LARGURA"}, {"H(m)", "ALTURA"}}
        Programa(Sub(f)
                     For Each b In Blocos(f)
                         Clicar(b.Adicionar)
                         ' DataBoundItem is a DataRowView when the grid is bound to a DataTable or
                         ' DataView; the cast throws otherwise.
                         Dim linha As DataRow = CType(b.Grade.Rows(0).DataBoundItem, DataRowView).Row
                         For Each c As DataGridViewColumn In b.Grade.Columns
                             Dim campo As String = Nothing
                             If campos.TryGetValue(c.HeaderText.Replace(" ", ""), campo) AndAlso linha.Table.Columns.Contains(campo) Then
                                 Digitar(b.Grade, c.Index, 0, CStr(c.Index))
                                 Assert.Equal(CStr(c.Index), linha(campo))
                             End If
                         Next
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub ApagarLinhaTiraOBlocoSelecionado()
        Programa(Sub(f)
                     For Each b In Blocos(f)
                         ApagarB(b.Adicionar, b.Apagar, b.Grade)
                     Next
                 End Sub)
    End Sub

End Class

Public Class PilaresTests

    ''' <summary>
    ''' Nomes is in the same order as Abas, so Nomes(k) gives the ENT_ and SOL_ tables for tab k.
    ''' </summary>
    Private Shared ReadOnly Nomes As String() = {"BROCA", "HELICE", "QUADRADA", "VAZADA", "RAIZ", "LAMA", "MICRO"}

    Private Shared Function Abas(f As FormPrincipal) As (Adicionar As Button, Apagar As Button, Grade As DataGridView)()
        Return {(f.ADICIONA_PILAR_BROCA, f.APAGA_PILAR_BROCA, f.PILARES_CARGAS_DGV_BROCA), (f.ADICIONA_PILAR_HELICE, f.APAGA_PILAR_HELICE, f.PILARES_CARGAS_DGV_HELICE),
                (f.ADICIONA_PILAR_QUADRADA, f.APAGA_PILAR_QUADRADA, f.PILARES_CARGAS_DGV_QUADRADA), (f.ADICIONA_PILAR_VAZADA, f.APAGA_PILAR_VAZADA, f.PILARES_CARGAS_DGV_VAZADA),
                (f.ADICIONA_PILAR_RAIZ, f.APAGA_PILAR_RAIZ, f.PILARES_CARGAS_DGV_RAIZ), (f.ADICIONA_PILAR_LAMA, f.APAGA_PILAR_LAMA, f.PILARES_CARGAS_DGV_LAMA),
                (f.ADICIONA_PILAR_MICRO, f.APAGA_PILAR_MICRO, f.PILARES_CARGAS_DGV_MICRO)}
    End Function

    <Fact>
    Public Sub AdicionarLinhaCriaPilarComEntradaESolucaoDoTipo()
        Programa(Sub(f)
                     Dim b = f.BANCO_DE_DADOS
                     ' All tabs share PILARES_CARGAS. Tab 0's two clicks add two pilars, and on
                     ' each later tab the first click only pads, so the count after seven tabs is
                     ' 2 + 6 × 1 = 8.
                     For k = 0 To 6
                         Dim aba = Abas(f)(k)
                         Clicar(aba.Adicionar)
                         ' The first click on a later tab pads its ENT and SOL up to the pilar rows already there.
                         Clicar(aba.Adicionar)
                         ' After both clicks, the tab's grid and its ENT_ and SOL_ tables must all
                         ' have one row per pilar.
                         Assert.Equal(b.PILARES_CARGAS.Count, aba.Grade.RowCount)
                         Assert.Equal(b.PILARES_CARGAS.Count, b.Tables("ENT_" & Nomes(k)).Rows.Count)
                         Assert.Equal(b.PILARES_CARGAS.Count, b.Tables("SOL_" & Nomes(k)).Rows.Count)
                     Next
                     Assert.Equal(8, b.PILARES_CARGAS.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ApagarLinhaTiraOPilarESuasLinhasDeCadaTipo()
        For k = 0 To 6
            ' Each tab gets a freshly opened program, so its ENT_ and SOL_ tables hold only the
            ' three rows ApagarB creates. The BROCA grid must then show A,C too, because the
            ' pilars are shared.
            Programa(Sub(f)
                         Dim aba = Abas(f)(k)
                         ApagarB(aba.Adicionar, aba.Apagar, aba.Grade)
                         Assert.Equal("A,C", Coluna(f.PILARES_CARGAS_DGV_BROCA, 0))
                         Assert.Equal(2, f.BANCO_DE_DADOS.Tables("ENT_" & Nomes(k)).Rows.Count)
                         Assert.Equal(2, f.BANCO_DE_DADOS.Tables("SOL_" & Nomes(k)).Rows.Count)
                     End Sub)
        Next
    End Sub

    <Fact>
    Public Sub CargaNegativaAvisaEFicaPositiva()
        Programa(Sub(f)
                     For Each aba In Abas(f)
                         Clicar(aba.Adicionar)
                         ' Responder closes the warning and returns its text. "-12,5" and the 12.5
                         ' that follows depend on the current culture using a comma as decimal
                         ' separator, since CDbl parses by culture.
                         Dim avisos = Ui.Responder(Sub() Digitar(aba.Grade, 1, 0, "-12,5"))
                         Assert.Equal({"Somente são permitidos valores positivos de carregamentos!!!"}, avisos)
                         Assert.Equal(12.5, CDbl(aba.Grade(1, 0).Value))
                     Next
                 End Sub)
    End Sub

End Class

Public Class PadronizadosTests

    ''' <summary>
    ''' For each estaca type, this gives the new-section button, the add-pilar button, the rotulo,
    ''' embut and qtd inputs, and the ENT and SOL grids.
    ''' </summary>
    Private Shared Function Tipos(f As FormPrincipal) As (Nova As Button, Adicionar As Button, Rotulo As ComboBox, Embut As TextBox, Qtd As TextBox, Ent As DataGridView, Sol As DataGridView)()
        Return {(f.Btn_Nova_broca, f.ADICIONA_PILAR_BROCA, f.PAD_ROTULO_BROCA, f.PAD_EMBUT_BROCA, f.PAD_QTD_BROCA, f.ENT_BROCADataGridView, f.SOL_BROCADataGridView),
                (f.Btn_Nova_helice, f.ADICIONA_PILAR_HELICE, f.PAD_ROTULO_HELICE, f.PAD_EMBUT_HELICE, f.PAD_QTD_HELICE, f.ENT_HELICEDataGridView, f.SOL_HELICEDataGridView),
                (f.Btn_Nova_quadrada, f.ADICIONA_PILAR_QUADRADA, f.PAD_ROTULO_QUADRADA, f.PAD_EMBUT_QUADRADA, f.PAD_QTD_QUADRADA, f.ENT_QUADRADADataGridView, f.SOL_QUADRADADataGridView),
                (f.Btn_nova_vazada, f.ADICIONA_PILAR_VAZADA, f.PAD_ROTULO_VAZADA, f.PAD_EMBUT_VAZADA, f.PAD_QTD_VAZADA, f.ENT_VAZADADataGridView, f.SOL_VAZADADataGridView),
                (f.Btn_nova_raiz, f.ADICIONA_PILAR_RAIZ, f.PAD_ROTULO_RAIZ, f.PAD_EMBUT_RAIZ, f.PAD_QTD_RAIZ, f.ENT_RAIZDataGridView, f.SOL_RAIZDataGridView),
                (f.Btn_nova_lama, f.ADICIONA_PILAR_LAMA, f.PAD_ROTULO_LAMA, f.PAD_EMBUT_LAMA, f.PAD_QTD_LAMA, f.ENT_LAMADataGridView, f.SOL_LAMADataGridView),
                (f.Btn_nova_micro, f.ADICIONA_PILAR_MICRO, f.PAD_ROTULO_MICRO, f.PAD_EMBUT_MICRO, f.PAD_QTD_MICRO, f.ENT_MICRODataGridView, f.SOL_MICRODataGridView)}
    End Function

    <Fact>
    Public Sub ValoresPadronizadosPreenchemAEntrada()
        Programa(Sub(f)
                     For Each t In Tipos(f)
                         Clicar(t.Nova)
                         ' The section grid on Nova's tab gets its first cell set directly,
                         ' without an edit. Single throws if that tab holds other than one grid.
                         t.Nova.Parent.Controls.OfType(Of DataGridView).Single()(0, 0).Value = "E25"
                         Clicar(t.Adicionar)
                         Clicar(t.Adicionar)
                         ' The mouse-up is raised as a user opening the list would raise it;
                         ' choosing item 0 must then write E25 to every ENT row.
                         Mouse(t.Rotulo, "OnMouseUp")
                         t.Rotulo.SelectedIndex = 0
                         t.Embut.Text = "7"
                         t.Qtd.Text = "3"
                         For c = 0 To 2
                             ' For column c, every ENT row must carry the c-th value. With two
                             ' rows, the expected columns are "E25,E25", "7,7" and "3,3".
                             Assert.Equal(String.Join(",", Enumerable.Repeat({"E25", "7", "3"}(c), t.Ent.RowCount)), Coluna(t.Ent, c))
                         Next
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub EntradaESolucaoAparecemQuandoOTipoTemSecoes()
        Programa(Sub(f)
                     For Each t In Tipos(f)
                         ' Selecting the ENT grid's tab before the click on TABS lets the click
                         ' handler see that tab. With no section the grid stays hidden, and after
                         ' Nova both ENT and SOL show.
                         Mostrar(t.Ent)
                         Mouse(f.TABS, "OnMouseClick")
                         Assert.False(t.Ent.Visible)
                         Clicar(t.Nova)
                         Mostrar(t.Ent)
                         Mouse(f.TABS, "OnMouseClick")
                         Assert.True(t.Ent.Visible AndAlso t.Sol.Visible)
                     Next
                 End Sub)
    End Sub

End Class

Public Class ParametrosTests

    <Fact>
    Public Sub SoloAdicionadoApareceNosFuros()
        Programa(Sub(f)
                     ' The new soil is row 4, after the four default rows. Item 4 of FURO_01's
                     ' soil list must then be TURFA, so the list follows COEFICIENTES.
                     Clicar(f.Btn_adl_solo)
                     Digitar(f.COEFICIENTESDataGridView, 0, 4, "TURFA")
                     Assert.Equal("TURFA", f.BANCO_DE_DADOS.COEFICIENTES(4).SOLO)
                     f.Txt_Limite_F01.Text = "1"
                     Clicar(f.Btn_Furo1)
                     Dim cb = Escolher(f.FURO_01DataGridView, 3, 0, 4)
                     Assert.Equal("TURFA", cb.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ApagarLinhaTiraOSoloSelecionado()
        Programa(Sub(f)
                     Mostrar(f.COEFICIENTESDataGridView)
                     ' Row 1 of the defaults is SILTE ARGILOSO, and deleting it leaves three rows
                     ' in the grid and the table.
                     f.COEFICIENTESDataGridView.CurrentCell = f.COEFICIENTESDataGridView(0, 1)
                     Clicar(f.Btn_al_solo)
                     Assert.Equal("ARGILA,SILTE ARENOSO,AREIA", Coluna(f.COEFICIENTESDataGridView, 0))
                     Assert.Equal(3, f.BANCO_DE_DADOS.COEFICIENTES.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub RecuperarDadosPadrao()
        Programa(Sub(f)
                     Dim b = f.BANCO_DE_DADOS
                     Clicar(f.Btn_adl_solo)
                     ' The edits go straight into the DataSet rows. Recuperar must then drop the
                     ' added soil row and rewrite all three tables to their default values.
                     b.COEFICIENTES(0).SOLO = "TURFA"
                     b.COEFICIENTE_SEGURANCA(0).GAMA = "9"
                     b.DEFINICOES(0).CUSTO_MAT = "1"
                     Clicar(f.Btn_Recuperar_Dados_Padrao)
                     Assert.Equal("ARGILA,SILTE ARGILOSO,SILTE ARENOSO,AREIA", Coluna(f.COEFICIENTESDataGridView, 0))
                     Assert.Equal("1,9", b.COEFICIENTE_SEGURANCA(0).GAMA)
                     Assert.Equal("342,11", b.DEFINICOES(0).CUSTO_MAT)
                 End Sub)
    End Sub

End Class
