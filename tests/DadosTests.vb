Imports System.IO

''' <summary>
''' Tests the typed DataSet on its own, with no form open. The first test pins table positions and a
''' column order. The second writes rows to an XML file and reads them back into a fresh instance.
''' </summary>
Public Class DadosTests

    <Fact>
    Public Sub TabelasNosIndicesQueOFormularioUsa()
        Dim ds As New BANCO_DE_DADOS()
        Dim nomes() As String = {"FURO_01", "FURO_02", "FURO_03", "FURO_04", "FURO_05", "FURO_06",
                                 "EST_BROCA", "EST_HELICE", "EST_RAIZ", "EST_QUADRADA", "EST_MICRO", "EST_LAMA", "EST_VAZADA",
                                 "PILARES_CARGAS", "COEFICIENTE_SEGURANCA", "DEFINICOES"}
        For i As Integer = 0 To nomes.Length - 1
            ' Table 0 is not checked, so nomes(0) is compared with Tables(1) and DEFINICOES, the
            ' sixteenth name, with Tables(16).
            Assert.Equal(nomes(i), ds.Tables(i + 1).TableName)
        Next
        Assert.Equal("DEF_BLOCO", ds.Tables(44).TableName)
        Assert.Equal("COEFICIENTES", ds.Tables(45).TableName)
        ' The two arrays are compared element by element, so the column order is checked as well
        ' as the names.
        Assert.Equal(New String() {"PILAR", "CARGA_VERTICAL", "MOMENTO_X", "MOMENTO_Y", "FURO"},
                     ds.PILARES_CARGAS.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
    End Sub

    <Fact>
    Public Sub XmlGravadoVoltaInteiro()
        Dim ds As New BANCO_DE_DADOS()
        ds.FURO_01.AddFURO_01Row("1", "12", "Argila", "NÃO")
        ds.PILARES_CARGAS.AddPILARES_CARGASRow("P1", "35", "", "2", "1")
        ds.ENT_RAIZ.AddENT_RAIZRow("R25", "8", "2", "B2")
        ds.SOL_BROCA.AddSOL_BROCARow("B30", "9", "2", "B2", "1,2", "0,9", "1500")
        Dim arquivo As String = Path.GetTempFileName()
        ' With the schema embedded and the file read into a fresh typed set, each value must come
        ' back under the same typed column it was added to.
        ds.WriteXml(arquivo, XmlWriteMode.WriteSchema)
        Dim lido As New BANCO_DE_DADOS()
        lido.ReadXml(arquivo)
        File.Delete(arquivo)
        Assert.Equal("Argila", lido.FURO_01(0).TIPO_DE_SOLO)
        Assert.Equal("35", lido.PILARES_CARGAS(0).CARGA_VERTICAL)
        Assert.Equal("B2", lido.ENT_RAIZ(0).BLOCO_ADOT)
        Assert.Equal("1,2", lido.SOL_BROCA(0)._FSD_FRD)
        ' Equal table counts show that reading the file did not infer any table the typed set
        ' lacks.
        Assert.Equal(ds.Tables.Count, lido.Tables.Count)
    End Sub

End Class
