Imports System.Reflection

Public Class ProgramaTests

    <Fact>
    Public Sub InicioAbreFormPrincipalComParametrosPadrao()
        Dim f As FormPrincipal = Ui.AbrirPrograma()
        Try
            Assert.True(f.Visible)
            Assert.Equal("ARGILA", f.BANCO_DE_DADOS.COEFICIENTES(0).SOLO)
            Assert.Equal(7, f.BANCO_DE_DADOS.COEFICIENTE_SEGURANCA.Count)
            Assert.Equal(7, f.BANCO_DE_DADOS.DEFINICOES.Count)
            ' Only real rows are counted, since a new-row placeholder in the grid does not stand
            ' for a COEFICIENTES row.
            Assert.Equal(f.BANCO_DE_DADOS.COEFICIENTES.Count, f.COEFICIENTESDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Finally
            ' Closing in Finally keeps an open window from reaching later tests when an assertion
            ' fails.
            f.Close()
        End Try
    End Sub

End Class
