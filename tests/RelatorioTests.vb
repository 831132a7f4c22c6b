Imports System.IO

''' <summary>The PDF reports of the Arquivo menu, after Raiz and Lama are calculated.</summary>
Public Class RelatorioTests

    Private Function GerarPdf(menu As Func(Of FormPrincipal, ToolStripMenuItem)) As String
        Dim f As FormPrincipal = CalculoTests.Preparar("RAIZ")
        Dim arquivo As String = Path.Combine(Path.GetTempPath(), "relatorio.pdf")
        File.Delete(arquivo)
        Try
            f.BANCO_DE_DADOS.EST_LAMA.AddEST_LAMARow("L30", "30", "120", Nothing, Nothing)
            ' A blank solution row, as Adicionar Linha leaves on a tab that was never calculated.
            f.BANCO_DE_DADOS.SOL_BROCA.AddSOL_BROCARow(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            CalculoTests.Calcular(f.CALCULAR_RAIZ)
            CalculoTests.Calcular(f.CALCULAR_LAMA)
            Ui.Mostrar(f.CLIENTETextBox)
            f.CLIENTETextBox.Text = "Obra Teste"
            f.MaskedTextBox1.Text = "15122026"
            Ui.Responder(Sub() menu(f).PerformClick(), arquivo)
        Finally
            f.Close()
        End Try
        Dim leitor As New iTextSharp.text.pdf.PdfReader(arquivo)
        ' The strings the pages draw, in the order drawn (tables after the lines above them).
        Dim texto As String = String.Join("|", Enumerable.Range(1, leitor.NumberOfPages).SelectMany(
            Function(p) Text.RegularExpressions.Regex.Matches(Text.Encoding.GetEncoding("ISO-8859-1").GetString(leitor.GetPageContent(p)), "\((.*)\)Tj").Cast(Of Text.RegularExpressions.Match).Select(Function(m) m.Groups(1).Value)))
        leitor.Close()
        Assert.Contains("|OBRA: Obra Teste|", texto)
        Assert.Contains("|DATA: 15/12/2026|", texto)
        Assert.DoesNotContain("BROCA", texto)
        Return texto
    End Function

    <Fact>
    Public Sub CanceladoOuSemPastaNaoGravaSobreAObra()
        Dim f As FormPrincipal = CalculoTests.Preparar("RAIZ")
        Dim obra As String = Path.Combine(Path.GetTempPath(), "obra.xml")
        Try
            CalculoTests.Calcular(f.CALCULAR_RAIZ)
            Ui.Responder(Sub() f.SalvarComoToolStripMenuItem.PerformClick(), obra)
            ' Cancelled, or into a folder that is not there: the report is written nowhere, and
            ' not over the project file.
            For Each menu In {f.ResumoToolStripMenuItem, f.ResultadosToolStripMenuItem}
                Assert.Empty(Ui.Responder(Sub() menu.PerformClick()))
                Assert.Equal({"Erro ao salvar o arquivo!!! Tente outra vez."}, Ui.Responder(Sub() menu.PerformClick(), Path.Combine(Path.GetTempPath(), "nao_ha", "r.pdf")))
            Next
            Dim lido As New BANCO_DE_DADOS()
            lido.ReadXml(obra)
            Assert.Equal("P1", lido.PILARES_CARGAS(0).PILAR)
        Finally
            f.Close()
            File.Delete(obra)
        End Try
    End Sub

    <Fact>
    Public Sub ResumoMostraQuantidadesPorEmbutimentoESecao()
        Dim texto As String = GerarPdf(Function(f) f.ResumoToolStripMenuItem)
        ' Raiz: two piles of R25 at 3 m and two at 5 m; Lama the same with L30.
        Assert.Contains("|TIPO DE ESTACA: RAIZ|", texto)
        Assert.Contains("|TIPO DE ESTACA: LAMA|", texto)
        Assert.Contains("|prof./est.|R25|3|2|5|2|prof./est.|L30|3|2|5|2", texto)
    End Sub

    <Fact>
    Public Sub ResultadosMostraSolucaoDeCadaPilarECustoTotal()
        Dim texto As String = GerarPdf(Function(f) f.ResultadosToolStripMenuItem)
        Assert.Contains("|TIPO DE ESTACA: RAIZ|", texto)
        Assert.Contains("|CUSTO TOTAL:  1176,33      |", texto)
        Assert.Contains("|P1|6|R25|3|2|B2|92,16 %|44,28 %| R$ 471,06|P2|12|R25|5|2|B2|68,78 %|82,92 %| R$ 705,27|", texto)
        Assert.Contains("|TIPO DE ESTACA: LAMA|", texto)
    End Sub

End Class
