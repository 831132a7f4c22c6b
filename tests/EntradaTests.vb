' The program's forms share one UI thread: its tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the data-entry tabs as a user would.</summary>
Friend Module Entrada

    Private Const Oculto As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>Opens the program, runs acao on it and closes it.</summary>
    Sub Programa(acao As Action(Of FormPrincipal))
        Dim f As FormPrincipal = Ui.AbrirPrograma()
        Try
            acao(f)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Brings c into view, selecting each tab that holds it.</summary>
    Sub Mostrar(c As Control)
        For Each p As Control In {c.Parent, c.Parent.Parent, c.Parent.Parent.Parent, c.Parent.Parent.Parent.Parent}
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = p
        Next
        Application.DoEvents()
    End Sub

    Sub Clicar(b As Button)
        Mostrar(b)
        b.PerformClick()
    End Sub

    ''' <summary>Sends a key through c's KeyPress path; True when c takes it.</summary>
    Function Aceita(c As Control, k As Char) As Boolean
        Dim e As New KeyPressEventArgs(k)
        GetType(Control).GetMethod("OnKeyPress", Oculto).Invoke(c, {e})
        Return Not e.Handled
    End Function

    ''' <summary>Raises a mouse event (OnMouseUp, OnMouseClick) on c as a click there does.</summary>
    Sub Mouse(c As Control, evento As String)
        GetType(Control).GetMethod(evento, Oculto).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    ''' <summary>Types texto into cell (col, lin) of g and leaves the cell.</summary>
    Sub Digitar(g As DataGridView, col As Integer, lin As Integer, texto As String)
        Mostrar(g)
        g.CurrentCell = g(col, lin)
        g.BeginEdit(True)
        g.EditingControl.Text = texto
        g.EndEdit()
    End Sub

    ''' <summary>Opens cell (col, lin) of g for editing and picks item i of its list.</summary>
    Function Escolher(g As DataGridView, col As Integer, lin As Integer, i As Integer) As ComboBox
        Mostrar(g)
        g.CurrentCell = g(col, lin)
        g.BeginEdit(True)
        Dim cb = CType(g.EditingControl, ComboBox)
        cb.SelectedIndex = i
        Return cb
    End Function

    ''' <summary>The values of column col of g, as the user sees them, joined by commas.</summary>
    Function Coluna(g As DataGridView, col As Integer) As String
        Return String.Join(",", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(col).Value))
    End Function

End Module

Public Class FurosTests

    Private Shared Function Furos(f As FormPrincipal) As (Limite As TextBox, Alterar As Button, Apagar As Button, Grade As DataGridView)()
        Return {(f.Txt_Limite_F01, f.Btn_Furo1, f.Apaga1, f.FURO_01DataGridView), (f.Txt_Limite_F02, f.Btn_Furo2, f.Apaga2, f.FURO_02DataGridView),
                (f.Txt_Limite_F03, f.Btn_Furo3, f.Apaga3, f.FURO_03DataGridView), (f.Txt_Limite_F04, f.Btn_Furo4, f.Apaga4, f.FURO_04DataGridView),
                (f.Txt_Limite_F05, f.Btn_Furo5, f.Apaga5, f.FURO_05DataGridView), (f.Txt_Limite_F06, f.Btn_Furo6, f.Apaga6, f.FURO_06DataGridView)}
    End Function

    <Fact>
    Public Sub AlterarCriaAsLinhasDe1AteOLimite()
        Programa(Sub(f)
                     For Each furo In Furos(f)
                         Mostrar(furo.Limite)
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
                         Escolher(furo.Grade, 3, 0, 3)
                         Escolher(furo.Grade, 1, 1, 0)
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
