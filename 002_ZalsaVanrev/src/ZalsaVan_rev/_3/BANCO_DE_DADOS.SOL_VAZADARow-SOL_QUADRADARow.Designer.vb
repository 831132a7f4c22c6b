Option Strict Off
Option Explicit On

Namespace ZalsaVan_rev._3
Partial Public Class BANCO_DE_DADOS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOL_VAZADARow
        Inherits Global.System.Data.DataRow
        
        Private tableSOL_VAZADA As SOL_VAZADADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_C_EST_C_GEONull()
            Me(Me.tableSOL_VAZADA._C_EST_C_GEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCUSTONull() As Boolean
            Return Me.IsNull(Me.tableSOL_VAZADA.CUSTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCUSTONull()
            Me(Me.tableSOL_VAZADA.CUSTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SOL_RAIZRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOL_RAIZ As SOL_RAIZDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOL_RAIZ = CType(Me.Table,SOL_RAIZDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_RAIZ.ROT_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_CALC' in table 'SOL_RAIZ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_RAIZ.ROT_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMBUT_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_RAIZ.EMBUT_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMBUT_CALC' in table 'SOL_RAIZ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_RAIZ.EMBUT_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_RAIZ.QNTD_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_CALC' in table 'SOL_RAIZ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_RAIZ.QNTD_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_RAIZ.BLOCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO' in table 'SOL_RAIZ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_RAIZ.BLOCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _FSD_FRD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_RAIZ._FSD_FRDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSD/FRD' in table 'SOL_RAIZ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_RAIZ._FSD_FRDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _C_EST_C_GEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_RAIZ._C_EST_C_GEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_EST/C_GEO' in table 'SOL_RAIZ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_RAIZ._C_EST_C_GEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_RAIZ.CUSTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTO' in table 'SOL_RAIZ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_RAIZ.CUSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_CALCNull() As Boolean
            Return Me.IsNull(Me.tableSOL_RAIZ.ROT_CALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROT_CALCNull()
            Me(Me.tableSOL_RAIZ.ROT_CALCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMBUT_CALCNull() As Boolean
            Return Me.IsNull(Me.tableSOL_RAIZ.EMBUT_CALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMBUT_CALCNull()
            Me(Me.tableSOL_RAIZ.EMBUT_CALCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQNTD_CALCNull() As Boolean
            Return Me.IsNull(Me.tableSOL_RAIZ.QNTD_CALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQNTD_CALCNull()
            Me(Me.tableSOL_RAIZ.QNTD_CALCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBLOCONull() As Boolean
            Return Me.IsNull(Me.tableSOL_RAIZ.BLOCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBLOCONull()
            Me(Me.tableSOL_RAIZ.BLOCOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_FSD_FRDNull() As Boolean
            Return Me.IsNull(Me.tableSOL_RAIZ._FSD_FRDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_FSD_FRDNull()
            Me(Me.tableSOL_RAIZ._FSD_FRDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_C_EST_C_GEONull() As Boolean
            Return Me.IsNull(Me.tableSOL_RAIZ._C_EST_C_GEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_C_EST_C_GEONull()
            Me(Me.tableSOL_RAIZ._C_EST_C_GEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCUSTONull() As Boolean
            Return Me.IsNull(Me.tableSOL_RAIZ.CUSTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCUSTONull()
            Me(Me.tableSOL_RAIZ.CUSTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SOL_HELICERow
        Inherits Global.System.Data.DataRow
        
        Private tableSOL_HELICE As SOL_HELICEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOL_HELICE = CType(Me.Table,SOL_HELICEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_HELICE.ROT_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_CALC' in table 'SOL_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_HELICE.ROT_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMBUT_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_HELICE.EMBUT_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMBUT_CALC' in table 'SOL_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_HELICE.EMBUT_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_HELICE.QNTD_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_CALC' in table 'SOL_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_HELICE.QNTD_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_HELICE.BLOCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO' in table 'SOL_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_HELICE.BLOCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _FSD_FRD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_HELICE._FSD_FRDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSD/FRD' in table 'SOL_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_HELICE._FSD_FRDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _C_EST_C_GEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_HELICE._C_EST_C_GEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_EST/C_GEO' in table 'SOL_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_HELICE._C_EST_C_GEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_HELICE.CUSTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTO' in table 'SOL_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_HELICE.CUSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_CALCNull() As Boolean
            Return Me.IsNull(Me.tableSOL_HELICE.ROT_CALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROT_CALCNull()
            Me(Me.tableSOL_HELICE.ROT_CALCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMBUT_CALCNull() As Boolean
            Return Me.IsNull(Me.tableSOL_HELICE.EMBUT_CALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMBUT_CALCNull()
            Me(Me.tableSOL_HELICE.EMBUT_CALCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQNTD_CALCNull() As Boolean
            Return Me.IsNull(Me.tableSOL_HELICE.QNTD_CALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQNTD_CALCNull()
            Me(Me.tableSOL_HELICE.QNTD_CALCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBLOCONull() As Boolean
            Return Me.IsNull(Me.tableSOL_HELICE.BLOCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBLOCONull()
            Me(Me.tableSOL_HELICE.BLOCOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_FSD_FRDNull() As Boolean
            Return Me.IsNull(Me.tableSOL_HELICE._FSD_FRDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_FSD_FRDNull()
            Me(Me.tableSOL_HELICE._FSD_FRDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_C_EST_C_GEONull() As Boolean
            Return Me.IsNull(Me.tableSOL_HELICE._C_EST_C_GEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_C_EST_C_GEONull()
            Me(Me.tableSOL_HELICE._C_EST_C_GEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCUSTONull() As Boolean
            Return Me.IsNull(Me.tableSOL_HELICE.CUSTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCUSTONull()
            Me(Me.tableSOL_HELICE.CUSTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SOL_QUADRADARow
        Inherits Global.System.Data.DataRow
        
        Private tableSOL_QUADRADA As SOL_QUADRADADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOL_QUADRADA = CType(Me.Table,SOL_QUADRADADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_QUADRADA.ROT_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_CALC' in table 'SOL_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_QUADRADA.ROT_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMBUT_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_QUADRADA.EMBUT_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMBUT_CALC' in table 'SOL_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_QUADRADA.EMBUT_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_CALC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_QUADRADA.QNTD_CALCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_CALC' in table 'SOL_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_QUADRADA.QNTD_CALCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_QUADRADA.BLOCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO' in table 'SOL_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_QUADRADA.BLOCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _FSD_FRD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_QUADRADA._FSD_FRDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSD/FRD' in table 'SOL_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_QUADRADA._FSD_FRDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _C_EST_C_GEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_QUADRADA._C_EST_C_GEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_EST/C_GEO' in table 'SOL_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_QUADRADA._C_EST_C_GEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOL_QUADRADA.CUSTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTO' in table 'SOL_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOL_QUADRADA.CUSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_CALCNull() As Boolean
            Return Me.IsNull(Me.tableSOL_QUADRADA.ROT_CALCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROT_CALCNull()
            Me(Me.tableSOL_QUADRADA.ROT_CALCColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
