' Hands back one of the form's grids from a pair of text codes, and keeps the load cells of seven
' grids from holding negative values. Callers pass a Tipo_Estaca code and a Tipo_DGV code to
' Escolha_DGV and then work on the grid it returns, so those exact upper-case strings are a
' contract between this form and its callers. Each CellEndEdit handler runs after the user commits
' a cell and rewrites a negative entry in place. Any code that later reads those grids therefore
' sees only non-negative numbers outside the first column. The rest is the designer's disposal
' override and the menu item that opens Form2.
Partial Public Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Form disposal run even if disposing the component container
        ' throws. The container itself is released only on an explicit Dispose (disposing True),
        ' not when the call comes from the finalizer.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These two WithEvents grid fields are what Escolha_DGV returns for the COMP code under HELICE
    ''' and QUADRADA.
    ''' </summary>
    Friend WithEvents COMP_HELICEDataGridView As DataGridView
    Friend WithEvents COMP_QUADRADADataGridView As DataGridView

    ''' <summary>
    ''' With no As clause the function returns Object, so callers receive a late-bound reference to
    ''' the grid. Matching is exact and case-sensitive. For example, Escolha_DGV("HELICE", "COMP")
    ''' yields COMP_HELICEDataGridView, while "helice", an unknown type or an unknown table code
    ''' falls through every Case and the function returns Nothing. Callers must check for Nothing
    ''' before using the result.
    ''' </summary>
    Public Function Escolha_DGV(ByVal Tipo_Estaca As String, ByVal Tipo_DGV As String)
        ' The outer Select chooses among seven type codes. Each inner Select then chooses one of
        ' the five table codes EST, ENT, SOL, COMP and TRAC, so 35 distinct grids can be returned.
        Select Case Tipo_Estaca
            Case "BROCA"
                Select Case Tipo_DGV
                    Case "EST"
                        Return EST_BROCADataGridView
                    Case "ENT"
                        Return ENT_BROCADataGridView
                    Case "SOL"
                        Return SOL_BROCADataGridView
                    Case "COMP"
                        Return COMP_BROCADataGridView
                    Case "TRAC"
                        Return TRAC_BROCADataGridView
                End Select
            Case "HELICE"
                Select Case Tipo_DGV
                    Case "EST"
                        Return EST_HELICEDataGridView
                    Case "ENT"
                        Return ENT_HELICEDataGridView
                    Case "SOL"
                        Return SOL_HELICEDataGridView
                    Case "COMP"
                        Return COMP_HELICEDataGridView
                    Case "TRAC"
                        Return TRAC_HELICEDataGridView
                End Select
            Case "VAZADA"
                Select Case Tipo_DGV
                    Case "EST"
                        Return EST_VAZADADataGridView
                    Case "ENT"
                        Return ENT_VAZADADataGridView
                    Case "SOL"
                        Return SOL_VAZADADataGridView
                    Case "COMP"
                        Return COMP_VAZADADataGridView
                    Case "TRAC"
                        Return TRAC_VAZADADataGridView
                End Select
            Case "LAMA"
                Select Case Tipo_DGV
                    Case "EST"
                        Return EST_LAMADataGridView
                    Case "ENT"
                        Return ENT_LAMADataGridView
                    Case "SOL"
                        Return SOL_LAMADataGridView
                    Case "COMP"
                        Return COMP_LAMADataGridView
                    Case "TRAC"
                        Return TRAC_LAMADataGridView
                End Select
            Case "MICRO"
                Select Case Tipo_DGV
                    Case "EST"
                        Return EST_MICRODataGridView
                    Case "ENT"
                        Return ENT_MICRODataGridView
                    Case "SOL"
                        Return SOL_MICRODataGridView
                    Case "COMP"
                        Return COMP_MICRODataGridView
                    Case "TRAC"
                        Return TRAC_MICRODataGridView
                End Select
            Case "QUADRADA"
                Select Case Tipo_DGV
                    Case "EST"
                        Return EST_QUADRADADataGridView
                    Case "ENT"
                        Return ENT_QUADRADADataGridView
                    Case "SOL"
                        Return SOL_QUADRADADataGridView
                    Case "COMP"
                        Return COMP_QUADRADADataGridView
                    Case "TRAC"
                        Return TRAC_QUADRADADataGridView
                End Select
            Case "RAIZ"
                Select Case Tipo_DGV
                    Case "EST"
                        Return EST_RAIZDataGridView
                    Case "ENT"
                        Return ENT_RAIZDataGridView
                    Case "SOL"
                        Return SOL_RAIZDataGridView
                    Case "COMP"
                        Return COMP_RAIZDataGridView
                    Case "TRAC"
                        Return TRAC_RAIZDataGridView
                End Select
        End Select

    End Function
    ''' <summary>
    ''' Runs after an edit is committed in the BROCA load grid. Column 0 is never checked. In any
    ''' other column a negative value triggers a warning and is replaced by its magnitude, so typing
    ''' -150 leaves 150 in the cell. The test Value &lt; 0 compares an Object with a number
    ''' late-bound, which compiles only with Option Strict off. An empty cell (Nothing) compares as
    ''' zero and is left unchanged.
    ''' </summary>
    Private Sub PILARES_CARGAS_DGV_BROCA_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PILARES_CARGAS_DGV_BROCA.CellEndEdit
        Dim row_index As Integer
        Dim column_index As Integer
        Dim Pilar_carga As Double
        row_index = e.RowIndex
        column_index = e.ColumnIndex

        If e.ColumnIndex > 0 Then
            If PILARES_CARGAS_DGV_BROCA.Rows(e.RowIndex).Cells(e.ColumnIndex).Value < 0 Then
                ' The cell value is converted into a Double first, so Math.Abs works on a number
                ' rather than on the raw cell object.
                Pilar_carga = PILARES_CARGAS_DGV_BROCA.Rows(row_index).Cells(column_index).Value
                MessageBox.Show("Somente são permitidos valores positivos de carregamentos!!!")
                ' Writing through Value replaces the committed entry itself, so the positive
                ' number is what remains in the grid after the edit ends.
                PILARES_CARGAS_DGV_BROCA.Rows(row_index).Cells(column_index).Value = Math.Abs(Pilar_carga)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Applies the same rule as the BROCA handler to the HELICE load grid. All seven handlers
    ''' differ only in the grid they read and write, so any change to the rule must be repeated in
    ''' each of them.
    ''' </summary>
    Private Sub PILARES_CARGAS_DGV_HELICE_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PILARES_CARGAS_DGV_HELICE.CellEndEdit
        Dim row_index As Integer
        Dim column_index As Integer
        Dim Pilar_carga As Double
        row_index = e.RowIndex
        column_index = e.ColumnIndex

        If e.ColumnIndex > 0 Then
            If PILARES_CARGAS_DGV_HELICE.Rows(e.RowIndex).Cells(e.ColumnIndex).Value < 0 Then
                Pilar_carga = PILARES_CARGAS_DGV_HELICE.Rows(row_index).Cells(column_index).Value
                MessageBox.Show("Somente são permitidos valores positivos de carregamentos!!!")
                PILARES_CARGAS_DGV_HELICE.Rows(row_index).Cells(column_index).Value = Math.Abs(Pilar_carga)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same non-negative rule for the QUADRADA load grid: columns after the first only, with -80
    ''' becoming 80 after the warning.
    ''' </summary>
    Private Sub PILARES_CARGAS_DGV_QUADRADA_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PILARES_CARGAS_DGV_QUADRADA.CellEndEdit
        Dim row_index As Integer
        Dim column_index As Integer
        Dim Pilar_carga As Double
        row_index = e.RowIndex
        column_index = e.ColumnIndex

        If e.ColumnIndex > 0 Then
            If PILARES_CARGAS_DGV_QUADRADA.Rows(e.RowIndex).Cells(e.ColumnIndex).Value < 0 Then
                Pilar_carga = PILARES_CARGAS_DGV_QUADRADA.Rows(row_index).Cells(column_index).Value
                MessageBox.Show("Somente são permitidos valores positivos de carregamentos!!!")
                PILARES_CARGAS_DGV_QUADRADA.Rows(row_index).Cells(column_index).Value = Math.Abs(Pilar_carga)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same non-negative rule for the VAZADA load grid. Column 0 is skipped and empty cells pass
    ''' unchanged.
    ''' </summary>
    Private Sub PILARES_CARGAS_DGV_VAZADA_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PILARES_CARGAS_DGV_VAZADA.CellEndEdit
        Dim row_index As Integer
        Dim column_index As Integer
        Dim Pilar_carga As Double
        row_index = e.RowIndex
        column_index = e.ColumnIndex

        If e.ColumnIndex > 0 Then
            If PILARES_CARGAS_DGV_VAZADA.Rows(e.RowIndex).Cells(e.ColumnIndex).Value < 0 Then
                Pilar_carga = PILARES_CARGAS_DGV_VAZADA.Rows(row_index).Cells(column_index).Value
                MessageBox.Show("Somente são permitidos valores positivos de carregamentos!!!")
                PILARES_CARGAS_DGV_VAZADA.Rows(row_index).Cells(column_index).Value = Math.Abs(Pilar_carga)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same non-negative rule for the RAIZ load grid. A negative entry is warned about and then
    ''' stored as its absolute value.
    ''' </summary>
    Private Sub PILARES_CARGAS_DGV_RAIZ_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PILARES_CARGAS_DGV_RAIZ.CellEndEdit
        Dim row_index As Integer
        Dim column_index As Integer
        Dim Pilar_carga As Double
        row_index = e.RowIndex
        column_index = e.ColumnIndex

        If e.ColumnIndex > 0 Then
            If PILARES_CARGAS_DGV_RAIZ.Rows(e.RowIndex).Cells(e.ColumnIndex).Value < 0 Then
                Pilar_carga = PILARES_CARGAS_DGV_RAIZ.Rows(row_index).Cells(column_index).Value
                MessageBox.Show("Somente são permitidos valores positivos de carregamentos!!!")
                PILARES_CARGAS_DGV_RAIZ.Rows(row_index).Cells(column_index).Value = Math.Abs(Pilar_carga)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same non-negative rule for the LAMA load grid. Zero and positive values are accepted without
    ''' a message.
    ''' </summary>
    Private Sub PILARES_CARGAS_DGV_LAMA_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PILARES_CARGAS_DGV_LAMA.CellEndEdit
        Dim row_index As Integer
        Dim column_index As Integer
        Dim Pilar_carga As Double
        row_index = e.RowIndex
        column_index = e.ColumnIndex

        If e.ColumnIndex > 0 Then
            If PILARES_CARGAS_DGV_LAMA.Rows(e.RowIndex).Cells(e.ColumnIndex).Value < 0 Then
                Pilar_carga = PILARES_CARGAS_DGV_LAMA.Rows(row_index).Cells(column_index).Value
                MessageBox.Show("Somente são permitidos valores positivos de carregamentos!!!")
                PILARES_CARGAS_DGV_LAMA.Rows(row_index).Cells(column_index).Value = Math.Abs(Pilar_carga)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same non-negative rule for the MICRO load grid, the last of the seven handlers that share
    ''' this logic.
    ''' </summary>
    Private Sub PILARES_CARGAS_DGV_MICRO_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PILARES_CARGAS_DGV_MICRO.CellEndEdit
        Dim row_index As Integer
        Dim column_index As Integer
        Dim Pilar_carga As Double
        row_index = e.RowIndex
        column_index = e.ColumnIndex

        If e.ColumnIndex > 0 Then
            If PILARES_CARGAS_DGV_MICRO.Rows(e.RowIndex).Cells(e.ColumnIndex).Value < 0 Then
                Pilar_carga = PILARES_CARGAS_DGV_MICRO.Rows(row_index).Cells(column_index).Value
                MessageBox.Show("Somente são permitidos valores positivos de carregamentos!!!")
                PILARES_CARGAS_DGV_MICRO.Rows(row_index).Cells(column_index).Value = Math.Abs(Pilar_carga)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Form2 is reached through its Visual Basic default instance. Repeated clicks therefore show
    ''' the same window while it is open, and after it is closed a new instance is created on the
    ''' next click.
    ''' </summary>
    Private Sub SobreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem.Click
        Form2.Show()
    End Sub

End Class
