''' <summary>
''' The calculation of a pile type through its Calcular button. Input: one boring of six metres of
''' clay (NSPT 0, 0, 6, 10, 15, 20), one section of 25 cm (area 0,05 m², perimeter 0,79 m, 100 per
''' metre), a one-pile block B1 (0,6 x 0,5 x 0,6) and a two-pile block B2 (E 0,8; 0,5 x 0,5 x 1,4),
''' pillar P1 of 6 tf and pillar P2 of 12 tf whose My is left blank. Figures checked by hand.
''' </summary>
Public Class CalculoTests

    Friend Shared Function Preparar(tipo As String) As FormPrincipal
        Dim f As FormPrincipal = Ui.AbrirPrograma()
        Dim b As BANCO_DE_DADOS = f.BANCO_DE_DADOS
        Dim nspt() As String = {"0", "0", "6", "10", "15", "20"}
        For i As Integer = 0 To 5
            b.FURO_01.AddFURO_01Row(CStr(i + 1), nspt(i), "ARGILA", "")
        Next
        b.Tables("EST_" & tipo).Rows.Add("R25", "25", "100")
        b.BLOCO_1.AddBLOCO_1Row("B1", "0,6", "0,5", "0,6")
        b.BLOCO_2.AddBLOCO_2Row("B2", "0,8", "0,5", "0,5", "1,4")
        b.PILARES_CARGAS.AddPILARES_CARGASRow("P1", "6", "0", "0", "1")
        b.PILARES_CARGAS.AddPILARES_CARGASRow("P2", "12", "0", Nothing, "1")
        Return f
    End Function

    Friend Shared Function Calcular(botao As Button) As List(Of String)
        Return Ui.Responder(Sub() Clicar(botao))
    End Function

    Private Function Linha(r As DataRow) As String
        Return String.Join("|", r.ItemArray)
    End Function

    <Fact>
    Public Sub RaizPeloBotaoEscolheBlocoEstacaEEmbutimento()
        Dim f As FormPrincipal = Preparar("RAIZ")
        Try
            Assert.Equal({"CÁLCULO EFETUADO!!!"}, Calcular(f.CALCULAR_RAIZ))
            Dim b As BANCO_DE_DADOS = f.BANCO_DE_DADOS
            Assert.Equal("R25|25|100|0,05|0,79", Linha(b.EST_RAIZ(0)))
            Assert.Equal({"BL1|B1|1|0,18|99999999", "BL2|B2|2|0,35|0,8"}, b.DEF_BLOCO.Select(AddressOf Linha))
            ' Capacity per metre: the smaller of (tip + side) / 2 and tip / 4 + side / 1,3.
            Assert.Equal({"0", "1,1", "3,73", "6,19", "9,36", "11,37"}, b.COMP_RAIZ.Select(Function(r) r.DataColumn1))
            Assert.Equal({"1", "2", "3", "4", "5", "6"}, b.COMP_RAIZ.Select(Function(r) r.PROFUNDIDADE))
            Assert.Equal({"0", "-0,59", "-2,37", "-3,56", "-5,53", "-8,39"}, b.TRAC_RAIZ.Select(Function(r) r.DataColumn1))
            ' P1 on B2: (6 + 0,35 x 2,5) / 2 = 3,44 tf a pile, first met at 3 m (3,73);
            ' cost (0,35 + 0,05 x 3) x 342,11 + 3 x 100. P2 (My blank) on B2: 6,44 tf, 5 m.
            Assert.Equal("R25|3|2|B2|92,16 % |44,28 % | R$ 471,06", Linha(b.SOL_RAIZ(0)))
            Assert.Equal("R25|5|2|B2|68,78 % |82,92 % | R$ 705,27", Linha(b.SOL_RAIZ(1)))
            Assert.Equal("1176,33", f.SOMA_RAIZ.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EmbutimentoDesejadoFixaOComprimento()
        Dim f As FormPrincipal = Preparar("RAIZ")
        Try
            f.BANCO_DE_DADOS.ENT_RAIZ.AddENT_RAIZRow(Nothing, "5", Nothing, Nothing)
            Calcular(f.CALCULAR_RAIZ)
            ' At 5 m B1 holds 6,45 tf (9,36) and costs (0,18 + 0,25) x 342,11 + 500, less than B2.
            Assert.Equal("R25|5|1|B1|68,91 % |14,11 % | R$ 647,11", Linha(f.BANCO_DE_DADOS.SOL_RAIZ(0)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LamaUsaOsCoeficientesDaLama()
        Dim f As FormPrincipal = Preparar("LAMA")
        Try
            f.BANCO_DE_DADOS.DEFINICOES(5).CUSTO_MAT = "500"
            Calcular(f.CALCULAR_LAMA)
            ' Lama soil beta 0,9 gives 4,6 tf at 4 m; concrete at the lama row's 500: 0,55 x 500 + 400.
            Assert.Equal("R25|4|2|B2|74,73 % |44,28 % | R$ 675", Linha(f.BANCO_DE_DADOS.SOL_LAMA(0)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrimeiroMetroQueJaSuportaOBlocoDeUmaEstaca()
        Dim f As FormPrincipal = Preparar("RAIZ")
        Try
            For Each r As BANCO_DE_DADOS.FURO_01Row In f.BANCO_DE_DADOS.FURO_01
                r.NSPT = "20"
            Next
            Assert.Equal({"CÁLCULO EFETUADO!!!"}, Calcular(f.CALCULAR_RAIZ))
            ' The first metre holds 2,55 tf, more than B1's 0,45 tf: P2 (12,45 tf on B1) is met at
            ' 3 m (14,19); cost (0,18 + 0,05 x 3) x 342,11 + 3 x 100.
            Assert.Equal("R25|3|1|B1|87,74 % |27,24 % | R$ 412,9", Linha(f.BANCO_DE_DADOS.SOL_RAIZ(1)))
            Assert.Equal("766,85", f.SOMA_RAIZ.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BlocoDeTresEstacasComMomentos()
        Dim f As FormPrincipal = Preparar("RAIZ")
        Try
            Dim b As BANCO_DE_DADOS = f.BANCO_DE_DADOS
            b.BLOCO_3_T_1.AddBLOCO_3_T_1Row("B3", "0,8", "1,5", "1,4", "0,4", "0,5")
            b.BLOCO_3_T_2.AddBLOCO_3_T_2Row("B3L", "0,8", "0,5", "0,5", "1,4")
            b.PILARES_CARGAS(0).MOMENTO_X = "1"
            b.PILARES_CARGAS(0).MOMENTO_Y = "1"
            b.PILARES_CARGAS(1).CARGA_VERTICAL = "2,125"
            b.PILARES_CARGAS(1).MOMENTO_Y = "7,6"
            Calcular(f.CALCULAR_RAIZ)
            ' P1 on B3 (volume 0,88): 8,2 / 3 less 1 / (0,866 x 0,8), and 8,2 / 3 + 1 / (1,732 x 0,8)
            ' -+ 1 / 0,8 give piles of 1,29, 2,21 and 4,71 tf: 4 m. B3L, with only My in its
            ' formula, does not take a pillar with Mx.
            Assert.Equal("R25|4|3|B3|76,01 % |16,61 % | R$ 769,48", Linha(b.SOL_RAIZ(0)))
            ' P2 on B2 pulls its least loaded pile by 1,5 - 9,5 = -8 tf, more than the steel holds.
            Assert.Equal("0|0|0|0|0|0|10000000000", Linha(b.SOL_RAIZ(1)))
        Finally
            f.Close()
        End Try
    End Sub

End Class
