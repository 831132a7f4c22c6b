' Merges block rows from the BLOCO_1 table of BANCO_DE_DADOS and from eleven grid-like sources
' into one grid, section by section in a fixed order. Each grid row gets a label, the source
' identifier, a numeric type code, a computed quantity rounded to two decimals, and a second value
' taken from the source. Running totals of the source row counts set where each section starts, so
' the order of the sums and the order of the loops must stay in step. The table chosen by t1 is
' emptied and refilled with one blank row per source row before the grid is written. Most sections
' multiply three source cells; BL3_T1, BL5_T1 and BL7 use their own formulas.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Partial Public Class FormPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid parameters are typed Object, so rows, cells and values are resolved by late binding
    ''' at run time. A misspelled member, or a cell value that can't be turned into a number, fails
    ''' only when that line runs. DGV_BLOCO must already hold at least q12 rows, because every
    ''' section writes by absolute row index and no grid rows are added here.
    ''' </summary>
    Private Sub DEFINICOES_BLOCO(ByVal t1 As Integer, ByVal DGV_PIL As Object, ByVal DGV_BLOCO As Object, ByVal BL2 As Object, ByVal BL3_T1 As Object, ByVal BL3_T2 As Object, ByVal BL4 As Object, ByVal BL5_T1 As Object, ByVal BL5_T2 As Object, ByVal BL6 As Object, ByVal BL7 As Object, ByVal BL8 As Object, ByVal BL_8_T2 As Object, ByVal BL9 As Object)

        ' q1 to q12 are running totals: qN is the index just past section N, so section N+1 starts
        ' writing at qN. For example, 2 BLOCO_1 rows and 3 BL2 rows give q1 = 2 and q2 = 5. BL2
        ' then fills rows 2 to 4 and BL3_T1 starts at row 5.
        Dim q1 As Integer
        Dim q2 As Integer
        Dim q3 As Integer
        Dim q4 As Integer
        Dim q5 As Integer
        Dim q6 As Integer
        Dim q7 As Integer
        Dim q8 As Integer
        Dim q9 As Integer
        Dim q10 As Integer
        Dim q11 As Integer
        Dim q12 As Integer
        Dim tt As Integer
        Dim A, B, C, D, E As Integer
        Dim wa As DataTable
        Dim a1 As Double
        Dim a2 As Double
        Dim a3 As Double
        Dim a4 As Double
        Dim c1 As Double
        Dim c2 As Double
        Dim c3 As Double
        Dim c4 As Double
        Dim c5 As Double
        Dim e1 As Double
        Dim e2 As Double
        Dim e3 As Double

        q1 = BANCO_DE_DADOS.BLOCO_1.Rows.Count
        q2 = q1 + BL2.rows.count
        q3 = q2 + BL3_T1.rows.count
        q4 = q3 + BL3_T2.rows.count
        q5 = q4 + BL4.rows.count
        q6 = q5 + BL5_T1.rows.count
        q7 = q6 + BL5_T2.rows.count
        q8 = q7 + BL6.rows.count
        q9 = q8 + BL7.rows.count
        q10 = q9 + BL8.rows.count
        q11 = q10 + BL_8_T2.rows.count
        ' q12 is the row count of all twelve sections together, and it sizes the table below.
        q12 = q11 + BL9.rows.count


        wa = BANCO_DE_DADOS.Tables(t1)
        ' Clearing first makes a repeated call replace the table's rows instead of appending to
        ' them.
        wa.Rows.Clear()
        ' Adds exactly q12 empty rows, one for each grid row the loops below write.
        For tt = 0 To q12 - 1
            wa.Rows.Add()
        Next

        'LIGA OS DADOS RECEBIDOS NA ABA CADASTRO/BLOCO COM AS INFORMAÇÕES QUE VAO BASEAR O CALCULO ESTRUTURAL DOS PILARES
        For A = 0 To BANCO_DE_DADOS.BLOCO_1.Rows.Count - 1
            ' The type code in column 2 follows the section number. The paired sections
            ' BL3_T1/BL3_T2, BL5_T1/BL5_T2 and BL8/BL8_T2 share one code and differ only in the
            ' column-0 label.
            DGV_BLOCO.rows(A).cells(0).value = ("BL1")
            DGV_BLOCO.rows(A).cells(1).value = BANCO_DE_DADOS.BLOCO_1.Rows.Item(A).Item(0)
            DGV_BLOCO.rows(A).cells(2).value = 1
            ' BLOCO_1 is read as a table: item 0 is the identifier and items 1 to 3 are
            ' multiplied. For example, 1.2, 0.8 and 0.5 give 0.48.
            DGV_BLOCO.rows(A).cells(3).value = Math.Round(BANCO_DE_DADOS.BLOCO_1.Rows.Item(A).Item(1) * BANCO_DE_DADOS.BLOCO_1.Rows.Item(A).Item(2) * BANCO_DE_DADOS.BLOCO_1.Rows.Item(A).Item(3), 2)
            ' BL1 rows take the fixed 99999999 here, while every later section copies this column
            ' from its source.
            DGV_BLOCO.rows(A).cells(4).value = 99999999
        Next

        ' From here on each source is a grid with the same leading layout. Cell 0 is copied to
        ' column 1, cell 1 is copied to column 4, and cells 2 onward feed the quantity in column
        ' 3.
        For I = 0 To BL2.rows.count - 1

            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 1 Via:
            '#########################################################################################################################################
            DGV_BLOCO.rows(I + q1).cells(0).value = ("BL2")
            DGV_BLOCO.rows(I + q1).cells(1).value = BL2.rows(I).cells(0).value
            DGV_BLOCO.rows(I + q1).cells(2).value = 2
            ' Math.Round to two digits sends exact midpoints to the even digit by default, so
            ' 0.125 gives 0.12.
            DGV_BLOCO.rows(I + q1).cells(3).value = Math.Round(BL2.rows(I).cells(2).value * BL2.rows(I).cells(3).value * BL2.rows(I).cells(4).value, 2)
            DGV_BLOCO.rows(I + q1).cells(4).value = BL2.rows(I).cells(1).value
        Next

        For B = 0 To BL3_T1.rows.count - 1
            DGV_BLOCO.rows(B + q2).cells(0).value = ("BL3_T1")
            DGV_BLOCO.rows(B + q2).cells(1).value = BL3_T1.rows(B).cells(0).value
            DGV_BLOCO.rows(B + q2).cells(2).value = 3

            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 2 Via:
            '#########################################################################################################################################
            a1 = (BL3_T1.rows(B).cells(2).value)
            a2 = (BL3_T1.rows(B).cells(3).value)
            a3 = (BL3_T1.rows(B).cells(4).value)
            a4 = (BL3_T1.rows(B).cells(5).value)

            ' a4 scales the whole bracket. For a1 = 2, a2 = 1, a3 = 0.5, a4 = 1: 2 − 0.433 × 0.25
            ' = 1.89175. Subtracting 1 × 0.866 × 0.5 × 1.5 / 2 = 0.32475 leaves 1.567, which is
            ' stored as 1.57.
            DGV_BLOCO.rows(B + q2).cells(3).value = Math.Round((a1 * a2 - 0.433 * a3 * a3 - a2 * 0.866 * a3 * (a1 - a3) / 2) * a4, 2)
            DGV_BLOCO.rows(B + q2).cells(4).value = BL3_T1.rows(B).cells(1).value
        Next
        For B1 = 0 To BL3_T2.rows.count - 1

            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 3 Via:
            '#########################################################################################################################################

            DGV_BLOCO.rows(B1 + q3).cells(0).value = ("BL3_T2")
            DGV_BLOCO.rows(B1 + q3).cells(1).value = BL3_T2.rows(B1).cells(0).value
            DGV_BLOCO.rows(B1 + q3).cells(2).value = 3
            ' BL3_T2 shares type code 3 with BL3_T1 but uses the plain three-cell product, like
            ' BL2.
            DGV_BLOCO.rows(B1 + q3).cells(3).value = Math.Round(BL3_T2.rows(B1).cells(2).value * BL3_T2.rows(B1).cells(3).value * BL3_T2.rows(B1).cells(4).value, 2)
            DGV_BLOCO.rows(B1 + q3).cells(4).value = BL3_T2.rows(B1).cells(1).value
        Next

        ' BL4 starts at q4, after the BLOCO_1, BL2, BL3_T1 and BL3_T2 rows combined.
        For C = 0 To BL4.rows.count - 1
            DGV_BLOCO.rows(C + q4).cells(0).value = ("BL4")
            DGV_BLOCO.rows(C + q4).cells(1).value = BL4.rows(C).cells(0).value
            DGV_BLOCO.rows(C + q4).cells(2).value = 4
            DGV_BLOCO.rows(C + q4).cells(3).value = Math.Round(BL4.rows(C).cells(2).value * BL4.rows(C).cells(3).value * BL4.rows(C).cells(4).value, 2)
            DGV_BLOCO.rows(C + q4).cells(4).value = BL4.rows(C).cells(1).value
        Next

        For D = 0 To BL5_T1.rows.count - 1

            DGV_BLOCO.rows(D + q5).cells(0).value = ("BL5_T1")
            DGV_BLOCO.rows(D + q5).cells(1).value = BL5_T1.rows(D).cells(0).value
            DGV_BLOCO.rows(D + q5).cells(2).value = 5

            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 4 Via:
            '#########################################################################################################################################
            c1 = (BL5_T1.rows(D).cells(2).value)
            c2 = (BL5_T1.rows(D).cells(3).value)
            c3 = (BL5_T1.rows(D).cells(4).value)
            c4 = (BL5_T1.rows(D).cells(5).value)
            c5 = (BL5_T1.rows(D).cells(6).value)
            ' The inner term (c4 − c1) / 2 − c2 − 0.866 × c3 is subtracted as a whole, so when it
            ' is negative it raises the result. For c1 = 2, c2 = 1, c3 = 0.5, c4 = 3, c5 = 1:
            ' 1.89175 − (0.5 − 1 − 0.433) = 2.82475, which is stored as 2.82.
            DGV_BLOCO.rows(D + q5).cells(3).value = Math.Round((c1 * c2 - 0.433 * c3 * c3 - (((c4 - c1) / 2) - c2 - 0.866 * c3)) * c5, 2)
            DGV_BLOCO.rows(D + q5).cells(4).value = BL5_T1.rows(D).cells(1).value
        Next
        For D1 = 0 To BL5_T2.rows.count - 1
            DGV_BLOCO.rows(D1 + q6).cells(0).value = ("BL5_T2")
            DGV_BLOCO.rows(D1 + q6).cells(1).value = BL5_T2.rows(D1).cells(0).value
            ' BL5_T2 starts at q6, after both BL4 and BL5_T1.
            DGV_BLOCO.rows(D1 + q6).cells(2).value = 5
            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 5 Via:
            '#########################################################################################################################################
            DGV_BLOCO.rows(D1 + q6).cells(3).value = Math.Round(BL5_T2.rows(D1).cells(2).value * BL5_T2.rows(D1).cells(3).value * BL5_T2.rows(D1).cells(4).value, 2)
            DGV_BLOCO.rows(D1 + q6).cells(4).value = BL5_T2.rows(D1).cells(1).value
        Next
        ' BL6 starts at q7 and follows the plain three-cell pattern.
        For E = 0 To BL6.rows.count - 1

            DGV_BLOCO.rows(E + q7).cells(0).value = ("BL6")
            DGV_BLOCO.rows(E + q7).cells(1).value = BL6.rows(E).cells(0).value
            DGV_BLOCO.rows(E + q7).cells(2).value = 6
            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 6 Via:
            '#########################################################################################################################################
            DGV_BLOCO.rows(E + q7).cells(3).value = Math.Round(BL6.rows(E).cells(2).value * BL6.rows(E).cells(3).value * BL6.rows(E).cells(4).value, 2)
            DGV_BLOCO.rows(E + q7).cells(4).value = BL6.rows(E).cells(1).value
        Next
        For F = 0 To BL7.rows.count - 1
            DGV_BLOCO.rows(F + q8).cells(0).value = ("BL7")
            DGV_BLOCO.rows(F + q8).cells(1).value = BL7.rows(F).cells(0).value
            DGV_BLOCO.rows(F + q8).cells(2).value = 7
            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 8 Via:
            '#########################################################################################################################################
            e1 = (BL7.rows(F).cells(2).value)
            e2 = (BL7.rows(F).cells(3).value)
            e3 = (BL7.rows(F).cells(4).value)
            ' Evaluated left to right, the subtracted term works out to e2 × e2 × e3 / 4, and e3
            ' multiplies only that term, not e1 × e2. For e1 = 2, e2 = 1, e3 = 3: 2 − 0.75 = 1.25.
            DGV_BLOCO.rows(F + q8).cells(3).value = Math.Round(e1 * e2 - 0.5 * e2 / 2 * e2 / 2 * 2 * e3, 2)
            DGV_BLOCO.rows(F + q8).cells(4).value = BL7.rows(F).cells(1).value
        Next
        ' BL8 is written from q9, directly after BL7's rows.
        For F1 = 0 To BL8.rows.count - 1
            DGV_BLOCO.rows(F1 + q9).cells(0).value = ("BL8")
            DGV_BLOCO.rows(F1 + q9).cells(1).value = BL8.rows(F1).cells(0).value
            DGV_BLOCO.rows(F1 + q9).cells(2).value = 8
            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 9 Via:
            '#########################################################################################################################################
            DGV_BLOCO.rows(F1 + q9).cells(3).value = Math.Round(BL8.rows(F1).cells(2).value * BL8.rows(F1).cells(3).value * BL8.rows(F1).cells(4).value, 2)
            DGV_BLOCO.rows(F1 + q9).cells(4).value = BL8.rows(F1).cells(1).value
        Next
        For F2 = 0 To BL_8_T2.rows.count - 1
            ' BL_8_T2 is labelled "BL8_T2" in column 0 and is written from q10, right after BL8.
            DGV_BLOCO.rows(F2 + q10).cells(0).value = ("BL8_T2")
            DGV_BLOCO.rows(F2 + q10).cells(1).value = BL_8_T2.rows(F2).cells(0).value
            DGV_BLOCO.rows(F2 + q10).cells(2).value = 8
            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 9 Via:
            '#########################################################################################################################################
            DGV_BLOCO.rows(F2 + q10).cells(3).value = Math.Round(BL_8_T2.rows(F2).cells(2).value * BL_8_T2.rows(F2).cells(3).value * BL_8_T2.rows(F2).cells(4).value, 2)
            DGV_BLOCO.rows(F2 + q10).cells(4).value = BL_8_T2.rows(F2).cells(1).value
        Next
        ' BL9 is the last section and ends at row q12 − 1, which matches the final row added to
        ' the table above.
        For R = 0 To BL9.rows.count - 1

            DGV_BLOCO.rows(R + q11).cells(0).value = ("BL9")
            DGV_BLOCO.rows(R + q11).cells(1).value = BL9.rows(R).cells(0).value
            DGV_BLOCO.rows(R + q11).cells(2).value = 9
            '#########################################################################################################################################
            '#########################################################################################################################################
            'Area 6 Via:
            '#########################################################################################################################################

            DGV_BLOCO.rows(R + q11).cells(3).value = Math.Round(BL9.rows(R).cells(2).value * BL9.rows(R).cells(3).value * BL9.rows(R).cells(4).value, 2)
            ' Column 4 for BL9 comes from source cell 1, the same as every grid section after BL1.
            DGV_BLOCO.rows(R + q11).cells(4).value = BL9.rows(R).cells(1).value
        Next

    End Sub
End Class
