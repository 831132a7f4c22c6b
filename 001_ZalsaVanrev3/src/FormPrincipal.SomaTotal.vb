' Shows cost totals on the form. SOMA_TOTAL uses the Tipo string to pick one SOL_ table in
' BANCO_DE_DADOS, sums its CUSTO column as Decimal, and writes the sum into the matching SOMA_
' text box. Each call re-reads the table and updates one box.
Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Drawing.Drawing2D

Partial Public Class FormPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text boxes showing the summed CUSTO for each type; SOMA_TOTAL sets their Text.
    ''' </summary>
    Friend WithEvents SOMA_HELICE As System.Windows.Forms.TextBox
    Friend WithEvents SOMA_QUADRADA As System.Windows.Forms.TextBox
    Friend WithEvents SOMA_VAZADA As System.Windows.Forms.TextBox
    Friend WithEvents SOMA_RAIZ As System.Windows.Forms.TextBox
    Friend WithEvents SOMA_LAMA As System.Windows.Forms.TextBox

#Region "Atribuir valor ao TextBox SOMA_..."
    'Procedimento que atribui valor para o TextBox SOMA
    Private Sub SOMA_TOTAL(ByVal Tipo As String)
        'Variavel de Custo. Soma todos os dados da coluna CUSTO na tabela SOL_...
        Select Case Tipo
            'Broca
            Case "BROCA"
                ' Each CUSTO is converted with CDec before summing, so an empty SOL_BROCA gives 0.
                ' A Tipo that matches no Case changes no box.
                Dim CUSTO As Decimal = Aggregate rows In BANCO_DE_DADOS.SOL_BROCA _
                                   Into Sum(CDec(rows.CUSTO))
                ' The Decimal becomes text implicitly in the current culture's format, so 1234.5
                ' may show as 1234,5.
                SOMA_BROCA.Text = CUSTO

                'Hélice
            Case "HELICE"
                Dim CUSTO As Decimal = Aggregate rows In BANCO_DE_DADOS.SOL_HELICE _
                                   Into Sum(CDec(rows.CUSTO))
                SOMA_HELICE.Text = CUSTO

                'Quadrada
            Case "QUADRADA"
                Dim CUSTO As Decimal = Aggregate rows In BANCO_DE_DADOS.SOL_QUADRADA _
                                   Into Sum(CDec(rows.CUSTO))
                SOMA_QUADRADA.Text = CUSTO

                'Vazada
            Case "VAZADA"
                Dim CUSTO As Decimal = Aggregate rows In BANCO_DE_DADOS.SOL_VAZADA _
                                   Into Sum(CDec(rows.CUSTO))
                SOMA_VAZADA.Text = CUSTO

                'Raiz
            Case "RAIZ"
                Dim CUSTO As Decimal = Aggregate rows In BANCO_DE_DADOS.SOL_RAIZ _
                                   Into Sum(CDec(rows.CUSTO))
                SOMA_RAIZ.Text = CUSTO

                'Lama
            Case "LAMA"
                Dim CUSTO As Decimal = Aggregate rows In BANCO_DE_DADOS.SOL_LAMA _
                                   Into Sum(CDec(rows.CUSTO))
                SOMA_LAMA.Text = CUSTO

                'Micro
            Case "MICRO"
                ' Like the cases above. A new type needs its own Case, table and text box.
                Dim CUSTO As Decimal = Aggregate rows In BANCO_DE_DADOS.SOL_MICRO _
                                   Into Sum(CDec(rows.CUSTO))
                SOMA_MICRO.Text = CUSTO

        End Select
    End Sub
#End Region

End Class
