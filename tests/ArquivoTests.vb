Imports System.IO

''' <summary>
''' Project files through the menu Arquivo, dialogs answered as a user would. The user leaves the
''' last value typed in its cell: a menu click does not end that edit.
''' </summary>
Public Class ArquivoTests

    ''' <summary>
    ''' Each grid row becomes its cells' formatted values joined by "|", so assertions compare what
    ''' the grid shows (an empty array means no rows), and grid column order can differ from the
    ''' order of AddRow arguments, as FURO_01 and BLOCO_1 show below.
    ''' </summary>
    Private Function Linhas(g As DataGridView) As String()
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue))).ToArray()
    End Function

    ''' <summary>
    ''' Only a unique path in the temp folder is built and no file is created; each test deletes it
    ''' in its Finally block.
    ''' </summary>
    Private Function NovoArquivo() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
    End Function

    <Fact>
    Public Sub SalvarComoNovoEAbrirDevolvemCadaGrade()
        Dim f As FormPrincipal = Ui.AbrirPrograma()
        Dim b As BANCO_DE_DADOS = f.BANCO_DE_DADOS
        Dim g As DataGridView = f.PILARES_CARGAS_DGV_BROCA
        Dim arquivo As String = NovoArquivo()
        Try
            b.FURO_01.AddFURO_01Row("1", "12", "ARGILA", "N_A")
            b.FURO_02.AddFURO_02Row("1", "8", "AREIA", "")
            b.EST_BROCA.AddEST_BROCARow("B25", "25", "40", "0,05", "0,79")
            b.BLOCO_1.AddBLOCO_1Row("B1", "0,6", "0,5", "0,6")
            b.PILARES_CARGAS.AddPILARES_CARGASRow("P1", "35", "0", "2", "1")
            b.PILARES_CARGAS.AddPILARES_CARGASRow("P2", "50", "1", "0", Nothing)
            b.SOL_BROCA.AddSOL_BROCARow("B25", "3", "1", "B1", "92 %", "44 %", "R$ 471")
            b.COEFICIENTES(0).BROCA = "0,9"
            Ui.Mostrar(f.CLIENTETextBox)
            f.CLIENTETextBox.Select()
            f.CLIENTETextBox.Text = "Obra Quatro"
            f.RUATextBox.Select()
            f.RUATextBox.Text = "Rua A"
            ' Arguments are column, row, text: this fills P2's blank last cell, and reopening
            ' shows "P2|50|1|0|2", so a value still being edited is saved.
            Escrever(g, 4, 1, "2")
            Ui.Responder(Sub() f.SalvarComoToolStripMenuItem.PerformClick(), arquivo)
            ' This edit comes after saving, so the file keeps P1, and P9 is gone once the file is
            ' reopened.
            Escrever(g, 0, 0, "P9")
            Ui.Responder(Sub() f.NovoToolStripMenuItem.PerformClick())
            Assert.Empty(Linhas(g))
            Assert.Equal("", f.CLIENTETextBox.Text)
            ' After Novo the coefficients grid shows its default values again, not the 0,9 set
            ' before saving.
            Assert.Equal("0,85", f.COEFICIENTESDataGridView(1, 0).FormattedValue)
            ' The 7 typed here is replaced on Abrir by the saved value of that cell, 0,5.
            Escrever(f.COEFICIENTESDataGridView, 1, 3, "7")
            Assert.Contains("<CLIENTE>Obra Quatro</CLIENTE>", File.ReadAllText(arquivo))
            ' Abrir reports no message when the file loads.
            Assert.Empty(Ui.Responder(Sub() f.AbrirToolStripMenuItem.PerformClick(), arquivo))
            Assert.Equal({"Obra Quatro", "Rua A"}, {f.CLIENTETextBox.Text, f.RUATextBox.Text})
            Assert.Equal({"1|N_A|12|ARGILA"}, Linhas(f.FURO_01DataGridView))
            Assert.Equal({"1||8|AREIA"}, Linhas(f.FURO_02DataGridView))
            Assert.Equal({"B25|25|40|0,05|0,79"}, Linhas(f.EST_BROCADataGridView))
            Assert.Equal({"B1|0,6|0,6|0,5"}, Linhas(f.BLOCO_1DataGridView))
            Assert.Equal({"P1|35|0|2|1", "P2|50|1|0|2"}, Linhas(g))
            Assert.Equal({"B25|3|1|B1|92 %|44 %|R$ 471"}, Linhas(f.SOL_BROCADataGridView))
            Assert.Equal({"0,9", "0,6", "0,6", "0,5"}, Linhas(f.COEFICIENTESDataGridView).Select(Function(l) l.Split("|"c)(1)))
        Finally
            f.Close()
            File.Delete(arquivo)
        End Try
    End Sub

    <Fact>
    Public Sub SalvarSemArquivoPedeOArquivoEDepoisGravaNele()
        Dim f As FormPrincipal = Ui.AbrirPrograma()
        Dim arquivo As String = NovoArquivo()
        Try
            f.BANCO_DE_DADOS.PILARES_CARGAS.AddPILARES_CARGASRow("P1", "35", "0", "0", "1")
            ' With no current file, Salvar asks for one, and its message has nothing after the
            ' colon.
            Assert.Equal({"Dados salvos no arquivo : "}, Ui.Responder(Sub() f.SalvarToolStripMenuItem.PerformClick(), arquivo))
            Escrever(f.PILARES_CARGAS_DGV_BROCA, 0, 0, "P7")
            ' Salvar Como cancelled writes nothing.
            Ui.Responder(Sub() f.SalvarComoToolStripMenuItem.PerformClick())
            Assert.DoesNotContain("P7", File.ReadAllText(arquivo))
            ' The path chosen earlier is now remembered: Salvar writes there without a dialog and
            ' names it in the message.
            Assert.Equal({"Dados salvos no arquivo : " & arquivo}, Ui.Responder(Sub() f.SalvarToolStripMenuItem.PerformClick()))
            ' A separate dataset reads the file, so the check covers what is on disk and not the
            ' form's state.
            Dim lido As New BANCO_DE_DADOS()
            lido.ReadXml(arquivo)
            Assert.Equal("P7", lido.PILARES_CARGAS(0).PILAR)
        Finally
            f.Close()
            File.Delete(arquivo)
        End Try
    End Sub

    <Fact>
    Public Sub SairFechaOPrograma()
        Dim f As FormPrincipal = Ui.AbrirPrograma()
        f.SairToolStripMenuItem1.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
