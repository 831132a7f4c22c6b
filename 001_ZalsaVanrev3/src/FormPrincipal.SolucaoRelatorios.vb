Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.IO

Partial Public Class FormPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents MaskedTextBox1 As MaskedTextBox

    'CRIAÇÃO DAS VARIÁVEIS PARA PODER SALVAR EM PDF
#Region "IMPRESSÃO DOS RESULTADOS  EM PDF"
#Region "RESUMO"
#Region "solução"
    Private Sub SOLUCAO_TODOS(TIPO_ESTACA As String)
        ' One solution is chosen for each pillar row, by index. An empty pillar table does
        ' nothing.
        For linha = 0 To BANCO_DE_DADOS.PILARES_CARGAS.Rows.Count - 1
            SOLUCAO_1P(TIPO_ESTACA, linha, Escolha_DGV(TIPO_ESTACA, "SOL"))
        Next
    End Sub
#End Region
#Region "ARRAY RESUMO"
    Private Function Array_Resumo(Tipo_de_Estaca As String)
        'ENCONTRAR AS TABELAS DO TIPO DE ESTACA
        Dim SOLUCAO As DataTable
        Dim ESTACA As DataTable
        ' The type must be one of these seven names. Any other leaves SOLUCAO and ESTACA unset and
        ' the queries below fail.
        Select Case Tipo_de_Estaca
            Case "BROCA"
                SOLUCAO = BANCO_DE_DADOS.SOL_BROCA
                ESTACA = BANCO_DE_DADOS.EST_BROCA
            Case "HELICE"
                SOLUCAO = BANCO_DE_DADOS.SOL_HELICE
                ESTACA = BANCO_DE_DADOS.EST_HELICE
            Case "RAIZ"
                SOLUCAO = BANCO_DE_DADOS.SOL_RAIZ
                ESTACA = BANCO_DE_DADOS.EST_RAIZ
            Case "MICRO"
                SOLUCAO = BANCO_DE_DADOS.SOL_MICRO
                ESTACA = BANCO_DE_DADOS.EST_MICRO
            Case "QUADRADA"
                SOLUCAO = BANCO_DE_DADOS.SOL_QUADRADA
                ESTACA = BANCO_DE_DADOS.EST_QUADRADA
            Case "VAZADA"
                SOLUCAO = BANCO_DE_DADOS.SOL_VAZADA
                ESTACA = BANCO_DE_DADOS.EST_VAZADA
            Case "LAMA"
                SOLUCAO = BANCO_DE_DADOS.SOL_LAMA
                ESTACA = BANCO_DE_DADOS.EST_LAMA
        End Select

        ' Rows of the summary are the distinct depths in column 1 of the solution table, as
        ' integers in ascending order. Column 0 holds the section and column 2 the quantity, the
        ' same order the results report labels ESTACA, EMBUT. and QTD.
        Dim q = (From p In SOLUCAO Select CInt(p(1)) Distinct).OrderBy(Function(a) a)
        ' Section headers are the distinct values of column 0 of the pile table. They are not
        ' sorted.
        Dim totalPorPE = (From p In ESTACA Select p(0) Distinct)

        ' VB array bounds are upper indices, so the array has one more row and column than the
        ' counts. Row 0 holds the section headers and column 0 the depths. For example, 2 depths
        ' and 3 sections give a 3 x 4 array.
        Dim arr(q.Count, totalPorPE.Count) As String
        arr(0, 0) = "prof./est."
        For col = 1 To totalPorPE.Count
            arr(0, col) = totalPorPE(col - 1)
        Next
        For lin = 1 To q.Count
            arr(lin, 0) = q(lin - 1)
        Next

        For lin = 0 To q.Count - 1
            For col = 0 To totalPorPE.Count - 1
                ' Each cell adds up the quantities of every solution row with this section and
                ' depth. Where no row matches, Sum returns 0, so the grid is always full and
                ' prints 0 rather than a blank.
                Dim cel = From p In SOLUCAO
                          Where p(0) = totalPorPE(col) And p(1) = q(lin)
                          Select CInt(p(2))
                arr(lin + 1, col + 1) = cel.Sum
            Next
        Next
        Return arr
    End Function
#End Region
#Region "TESTE RESUMO"
    Private Sub PDF_Resumo()
        'CRIA A INSTÂNCIA DO FORMATO DE PARÁGRAFO
        Dim p1 As New Paragraph
        'INSTANCIA O DOCUMENTO A SER EXPORTADO EM PDF
        '(TAMANHO, MARGEM ESQUERDA, MARGEM DIREITA, MARGEM SUPERIOR, MARGEM INFERIOR)
        Dim doc As New Document(PageSize.A4, 40, 40, 40, 40)
        doc.AddTitle("Resumo de Quantidades de Estacas")

        'ABRE O FORMULÁRIO PARA CASO O USUÁRIO QUEIRA ALTERAR A PASTA OU NOME DE O ARQUIVO DE SALVAMENTO
        Dim escritorPdf As PdfWriter
        Try
            SaveFileDialog1.Filter = "PDF (*.pdf)|*.pdf"
            If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            Dim endereco As String = SaveFileDialog1.FileName
            escritorPdf = PdfWriter.GetInstance(doc, New FileStream(endereco, FileMode.Create))
            doc.Open()
        Catch ex As Exception
            ' The chosen file could not be opened (in use, or its folder gone): nothing is written.
            MsgBox("Erro ao salvar o arquivo!!! Tente outra vez.")
            Exit Sub
        End Try

        'CRIA FONTES PARA SEREM UTILIZADAS POSTERIORMENTE
        Dim FontTitulo As New iTextSharp.text.Font(iTextSharp.text.Font.HELVETICA, 10, 1, iTextSharp.text.BaseColor.BLACK)
        Dim FontTexto As New iTextSharp.text.Font(iTextSharp.text.Font.HELVETICA, 10, 0, iTextSharp.text.BaseColor.BLACK)

        'IMPRIME AS PRIMEIRAS LINHAS, COM CABEÇALHO DO DOCUMENTO EXPORTADO EM PDF
        Dim TITULO1, SUBTITULO, DATA, OBRA, ESPACO As String
        TITULO1 = "CALFES - Cálculo de Fundações em Estacas por ZalsaVan"
        SUBTITULO = "Resumo das Quantidades de Estacas por Embutimento e Seção Transversal"
        OBRA = "OBRA: " + CLIENTETextBox.Text
        DATA = "DATA: " + MaskedTextBox1.Text
        ESPACO = ""

        'PRIMEIRA PARTE DO CABEÇALHO
        p1 = New Paragraph(New Chunk(TITULO1, FontTitulo))
        p1.Alignment = Element.ALIGN_CENTER
        p1.SpacingAfter = 25
        doc.Add(p1)

        'SEGUNDA PARTE DO CABEÇALHO
        p1 = New Paragraph(New Chunk(SUBTITULO, FontTexto))
        p1.Alignment = Element.ALIGN_CENTER
        p1.SpacingAfter = 10
        doc.Add(p1)

        'TERCEIRA PARTE DO CABEÇALHO - NOME DA OBRA
        p1 = New Paragraph(New Chunk(OBRA, FontTexto))
        p1.Alignment = Element.ALIGN_LEFT
        p1.SpacingAfter = 5
        doc.Add(p1)

        'QUARTA PARTE DO CABEÇALHO - DATA DO DOCUMENTO
        p1 = New Paragraph(New Chunk(DATA, FontTexto))
        p1.Alignment = Element.ALIGN_LEFT
        p1.SpacingAfter = 5
        doc.Add(p1)

        'ENCONTRA O TIPO DE ESTACA
        Dim Estacas_salvas As String()
        ' This array fixes the order in which pile types appear in the PDF.
        Estacas_salvas = New String() {"BROCA", "HELICE", "QUADRADA", "VAZADA", "RAIZ", "LAMA", "MICRO"}
        For Each Tipo_de_Estaca As String In Estacas_salvas
            Dim TABELA As DataTable = BANCO_DE_DADOS.Tables(ET(Tipo_de_Estaca, "SOL"))
            'ASSIM FAZENDO, ELE SÓ IMPRIME O ESTACA
            If TABELA.Rows.Count > 0 AndAlso IsDBNull(TABELA(0)(0)) = False Then

                '           IMPRESSÃO DO ESTACA
                p1 = New Paragraph(New Chunk("TIPO DE ESTACA: " + Tipo_de_Estaca, FontTexto))
                p1.Alignment = Element.ALIGN_LEFT
                p1.SpacingAfter = 5
                doc.Add(p1)

                'COLOCA ARRAY EM UM ARRAY CRIADO E LÊ A QUANTIDADES DE LINHAS E COLUNAS
                Dim TA = Array_Resumo(Tipo_de_Estaca)
                Dim Tam_Col, tam_lin As Integer
                tam_lin = TA.GetLength(0)
                Tam_Col = TA.GetLength(1)

                'CRIA AS HEADERS PARA O PDF
                Dim f As New iTextSharp.text.Font(iTextSharp.text.Font.HELVETICA, 10, iTextSharp.text.Font.NORMAL, BaseColor.BLACK)
                Dim table As New PdfPTable(Tam_Col)
                table.TotalWidth = 500
                table.LockedWidth = True
                ' All relative widths are 1, which gives equal columns across the locked 500 pt.
                ' On A4 (595 pt) with 40 pt margins each side, 515 pt is usable, so the table
                ' fits.
                Dim widths(Tam_Col - 1) As Single
                For x As Integer = 0 To Tam_Col - 1
                    widths(x) = 1
                Next
                table.SetWidths(widths)
                table.HorizontalAlignment = HorizontalAlignment.Left
                table.SpacingBefore = 5
                Dim cel As New PdfPCell
                ' Cells are added row by row, and the table starts a new row every Tam_Col cells.
                ' The array is a full grid, so every row is complete.
                For i As Integer = 0 To tam_lin - 1
                    For j As Integer = 0 To Tam_Col - 1
                        cel = New PdfPCell(New Phrase(TA(i, j), f))
                        ' A value of 1 is Element.ALIGN_CENTER. The table's alignment set inside
                        ' the loop overrides the Left set earlier, so the table ends up centred.
                        cel.HorizontalAlignment = 1
                        table.HorizontalAlignment = 1
                        table.AddCell(cel)
                    Next
                Next
                doc.Add(table)

                'IMPRIME UMA LINHA EM BRANCO ENTRE AS TABELAS
                p1 = New Paragraph(New Chunk(ESPACO, FontTexto))
                p1.Alignment = Element.ALIGN_LEFT
                p1.SpacingAfter = 5
                p1.SpacingBefore = 5
                doc.Add(p1)
            End If
        Next

        'FECHA A ROTINA
        doc.Close()
    End Sub
#End Region
    Private Sub ResumoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResumoToolStripMenuItem.Click
        PDF_Resumo()
    End Sub
#End Region
#Region "RESULTADOS"
#Region "ARRAY RESULTADO"
    Private Function Array_Resultado(Tipo_de_Estaca As String)
        'ENCONTRAR LINHAS DO DATA TABLE A SEREM SALVAS EM PDF
        Dim SOLUCAO As DataTable
        Dim ESTACA As DataTable
        Select Case Tipo_de_Estaca
            Case "BROCA"
                SOLUCAO = BANCO_DE_DADOS.SOL_BROCA
                ESTACA = BANCO_DE_DADOS.EST_BROCA
            Case "HELICE"
                SOLUCAO = BANCO_DE_DADOS.SOL_HELICE
                ESTACA = BANCO_DE_DADOS.EST_HELICE
            Case "RAIZ"
                SOLUCAO = BANCO_DE_DADOS.SOL_RAIZ
                ESTACA = BANCO_DE_DADOS.EST_RAIZ
            Case "MICRO"
                SOLUCAO = BANCO_DE_DADOS.SOL_MICRO
                ESTACA = BANCO_DE_DADOS.EST_MICRO
            Case "QUADRADA"
                SOLUCAO = BANCO_DE_DADOS.SOL_QUADRADA
                ESTACA = BANCO_DE_DADOS.EST_QUADRADA
            Case "VAZADA"
                SOLUCAO = BANCO_DE_DADOS.SOL_VAZADA
                ESTACA = BANCO_DE_DADOS.EST_VAZADA
            Case "LAMA"
                SOLUCAO = BANCO_DE_DADOS.SOL_LAMA
                ESTACA = BANCO_DE_DADOS.EST_LAMA
        End Select

        Dim P_C = From coluna1 In BANCO_DE_DADOS.PILARES_CARGAS Select CStr(coluna1(0))
        ' The value in column 1 of each pillar row goes through CInt, so a fractional value is
        ' printed rounded to a whole number.
        Dim EIXOS = (From coluna2 In BANCO_DE_DADOS.PILARES_CARGAS Select CInt(coluna2(1)))

        ' One header row plus one row per pillar, by 9 columns. For example, 12 pillars give a 13
        ' x 9 array.
        Dim arr(P_C.Count, 8) As String

        arr(0, 0) = "Pilares"
        ' The counter here steps through rows despite its name. Column 0 gets the pillar names.
        For col = 1 To P_C.Count
            arr(col, 0) = P_C(col - 1)
        Next
        For lin = 1 To EIXOS.Count
            arr(lin, 1) = EIXOS(lin - 1)
        Next

        arr(0, 1) = "CARGAS"
        arr(0, 2) = "ESTACA"
        arr(0, 3) = "EMBUT."
        arr(0, 4) = "QTD."
        arr(0, 5) = "BLOCO"
        arr(0, 6) = "FSD/FRD"
        arr(0, 7) = "FSD/CEST"
        arr(0, 8) = "CUSTO"

        ' Solution row n is written next to pillar row n. The solution table must therefore hold
        ' one row per pillar, in the same order as PILARES_CARGAS. Its columns fill the report
        ' from column 2 onward.
        For lin = 0 To SOLUCAO.Rows.Count - 1
            For col = 0 To SOLUCAO.Columns.Count - 1
                arr(lin + 1, col + 2) = SOLUCAO(lin)(col).ToString
            Next
        Next
        Return arr
    End Function
#End Region
#Region "PDF RESULTADO"
    Private Sub PDF_Resultados()
        'CRIA A INSTÂNCIA DO FORMATO DE PARÁGRAFO
        Dim p1 As New Paragraph
        'INSTANCIA O DOCUMENTO A SER EXPORTADO EM PDF
        '(TAMANHO, MARGEM ESQUERDA, MARGEM DIREITA, MARGEM SUPERIOR, MARGEM INFERIOR)
        Dim doc As New Document(PageSize.A4, 40, 40, 40, 40)
        doc.AddTitle("Resumo de Quantidades de Estacas")

        'ABRE O FORMULÁRIO PARA CASO O USUÁRIO QUEIRA ALTERAR A PASTA OU NOME DE O ARQUIVO DE SALVAMENTO
        Dim escritorPdf As PdfWriter
        Try
            SaveFileDialog1.Filter = "PDF (*.pdf)|*.pdf"
            If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            Dim endereco As String = SaveFileDialog1.FileName
            escritorPdf = PdfWriter.GetInstance(doc, New FileStream(endereco, FileMode.Create))
            doc.Open()
        Catch ex As Exception
            ' The chosen file could not be opened (in use, or its folder gone): nothing is written.
            MsgBox("Erro ao salvar o arquivo!!! Tente outra vez.")
            Exit Sub
        End Try

        'CRIA FONTES PARA SEREM UTILIZADAS POSTERIORMENTE
        Dim FontTitulo As New iTextSharp.text.Font(iTextSharp.text.Font.HELVETICA, 10, 1, iTextSharp.text.BaseColor.BLACK)
        Dim FontTexto As New iTextSharp.text.Font(iTextSharp.text.Font.HELVETICA, 10, 0, iTextSharp.text.BaseColor.BLACK)

        'IMPRIME AS PRIMEIRAS LINHAS, COM CABEÇALHO DO DOCUMENTO EXPORTADO EM PDF
        Dim TITULO1, SUBTITULO, DATA, OBRA, ESPACO As String
        TITULO1 = "CALFES - Cálculo de Fundações em Estacas por ZalsaVan"
        SUBTITULO = "Resultados de Dimensionamento"
        OBRA = "OBRA: " + CLIENTETextBox.Text
        DATA = "DATA: " + MaskedTextBox1.Text
        ESPACO = ""

        'PRIMEIRA PARTE DO CABEÇALHO
        p1 = New Paragraph(New Chunk(TITULO1, FontTitulo))
        p1.Alignment = Element.ALIGN_CENTER
        p1.SpacingAfter = 25
        doc.Add(p1)

        'SEGUNDA PARTE DO CABEÇALHO
        p1 = New Paragraph(New Chunk(SUBTITULO, FontTexto))
        p1.Alignment = Element.ALIGN_CENTER
        p1.SpacingAfter = 10
        doc.Add(p1)

        'TERCEIRA PARTE DO CABEÇALHO - NOME DA OBRA
        p1 = New Paragraph(New Chunk(OBRA, FontTexto))
        p1.Alignment = Element.ALIGN_LEFT
        p1.SpacingAfter = 5
        doc.Add(p1)

        'QUARTA PARTE DO CABEÇALHO - DATA DO DOCUMENTO
        p1 = New Paragraph(New Chunk(DATA, FontTexto))
        p1.Alignment = Element.ALIGN_LEFT
        p1.SpacingAfter = 5
        doc.Add(p1)

        'ENCONTRA O TIPO DE ESTACA
        Dim Estacas_salvas As String()
        Estacas_salvas = New String() {"BROCA", "HELICE", "QUADRADA", "VAZADA", "RAIZ", "LAMA", "MICRO"}
        For Each Tipo_de_Estaca As String In Estacas_salvas
            Dim TABELA As DataTable = BANCO_DE_DADOS.Tables(ET(Tipo_de_Estaca, "SOL"))
            'ASSIM FAZENDO, ELE SÓ IMPRIME O ESTACA
            If TABELA.Rows.Count > 0 AndAlso IsDBNull(TABELA(0)(0)) = False Then

                '           IMPRESSÃO DO ESTACA
                p1 = New Paragraph(New Chunk("TIPO DE ESTACA: " + Tipo_de_Estaca, FontTexto))
                p1.Alignment = Element.ALIGN_LEFT
                p1.SpacingAfter = 5
                doc.Add(p1)

                'COLOCA ARRAY EM UM ARRAY CRIADO E LÊ A QUANTIDADES DE LINHAS E COLUNAS
                Dim TA = Array_Resultado(Tipo_de_Estaca)
                Dim Tam_Col, tam_lin As Integer
                tam_lin = TA.GetLength(0)
                Tam_Col = TA.GetLength(1)

                'CRIA AS HEADERS PARA O PDF
                Dim f As New iTextSharp.text.Font(iTextSharp.text.Font.HELVETICA, 8, iTextSharp.text.Font.NORMAL, BaseColor.BLACK)
                Dim table As New PdfPTable(Tam_Col)
                table.TotalWidth = 500
                table.LockedWidth = True
                Dim widths(Tam_Col - 1) As Single
                For x As Integer = 0 To Tam_Col - 1
                    widths(x) = 1
                Next
                table.SetWidths(widths)
                table.HorizontalAlignment = HorizontalAlignment.Left
                table.SpacingBefore = 5
                Dim cel As New PdfPCell
                For i As Integer = 0 To tam_lin - 1
                    For j As Integer = 0 To Tam_Col - 1
                        cel = New PdfPCell(New Phrase(TA(i, j), f))
                        cel.HorizontalAlignment = 1
                        table.HorizontalAlignment = 1
                        table.AddCell(cel)
                    Next
                Next
                doc.Add(table)

                'IMPRIME UMA LINHA EM BRANCO ENTRE AS TABELAS
                p1 = New Paragraph(New Chunk(ESPACO, FontTexto))
                p1.Alignment = Element.ALIGN_LEFT
                p1.SpacingAfter = 5
                p1.SpacingBefore = 5
                doc.Add(p1)

                'IMPRIME O PREÇO TOTAL DA ESTACA
                Dim FontValores As New iTextSharp.text.Font(iTextSharp.text.Font.HELVETICA, 8, iTextSharp.text.Font.NORMAL, BaseColor.BLACK)
                ' The total is read from the type's total text as already shown. The trailing
                ' spaces keep it away from the right margin.
                p1 = New Paragraph(New Phrase("CUSTO TOTAL:  " & lista_soma(Tipo_de_Estaca).text & "      ", FontValores))
                p1.Alignment = Element.ALIGN_RIGHT
                p1.SpacingAfter = 0.1
                doc.Add(p1)
            End If
        Next

        'FECHA A ROTINA
        doc.Close()
    End Sub
#End Region
    Private Sub ResultadosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResultadosToolStripMenuItem.Click
        PDF_Resultados()
    End Sub
#End Region
#End Region

#Region "CÁLCULO DE ESTACA"
#Region "BROCA"

    ''' <summary>
    ''' ET turns the pile type and table kind into an index into BANCO_DE_DADOS.Tables. Both the
    ''' compression and tension tables of that type are emptied.
    ''' </summary>
    Function APAGAR_COMP_TRAC(TIPO_ESTACA As String)
        Dim I_BROCA_C, I_BROCA_T As Integer
        I_BROCA_C = ET(TIPO_ESTACA, "COMP")
        I_BROCA_T = ET(TIPO_ESTACA, "TRAC")
        BANCO_DE_DADOS.Tables(I_BROCA_C).Clear()
        BANCO_DE_DADOS.Tables(I_BROCA_T).Clear()
    End Function

    'REALIZA O CÁLCULO COM BASE NOS PARÂMETROS ALI DEFINIDOS
    Private Sub CALCULAR_BROCA_Click(sender As Object, e As EventArgs) Handles CALCULAR_BROCA.Click
        ' Steps run in a fixed order: clear old compression and tension rows, calculate, choose a
        ' solution per pillar, then total the cost. Each later step follows the earlier one.
        APAGAR_COMP_TRAC("BROCA")
        CALCULAR("BROCA")
        SOLUCAO_TODOS("BROCA")
        SOMA_TOTAL("BROCA")
        LOG()
    End Sub
#End Region
#Region "HELICE"
    'REALIZA O CÁLCULO COM BASE NOS PARÂMETROS ALI DEFINIDOS
    Private Sub CALCULAR_HELICE_Click(sender As Object, e As EventArgs) Handles CALCULAR_HELICE.Click
        APAGAR_COMP_TRAC("HELICE")
        CALCULAR("HELICE")
        SOLUCAO_TODOS("HELICE")
        SOMA_TOTAL("HELICE")
        LOG()
    End Sub
#End Region
#Region "VAZADA"
    'REALIZA O CÁLCULO COM BASE NOS PARÂMETROS ALI DEFINIDOS
    Private Sub CALCULAR_VAZADA_Click(sender As Object, e As EventArgs) Handles CALCULAR_VAZADA.Click
        APAGAR_COMP_TRAC("VAZADA")
        CALCULAR("VAZADA")
        SOLUCAO_TODOS("VAZADA")
        SOMA_TOTAL("VAZADA")
        LOG()
    End Sub
#End Region
#Region "QUADRADA"
    'REALIZA O CÁLCULO COM BASE NOS PARÂMETROS ALI DEFINIDOS
    Private Sub CALCULAR_QUADRADA_Click(sender As Object, e As EventArgs) Handles CALCULAR_QUADRADA.Click
        APAGAR_COMP_TRAC("QUADRADA")
        CALCULAR("QUADRADA")
        SOLUCAO_TODOS("QUADRADA")
        SOMA_TOTAL("QUADRADA")
        LOG()
    End Sub
#End Region
#End Region

End Class
