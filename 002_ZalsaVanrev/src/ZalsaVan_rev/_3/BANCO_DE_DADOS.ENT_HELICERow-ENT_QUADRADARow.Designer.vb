Option Strict Off
Option Explicit On

Namespace ZalsaVan_rev._3
Partial Public Class BANCO_DE_DADOS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ENT_HELICERow
        Inherits Global.System.Data.DataRow
        
        Private tableENT_HELICE As ENT_HELICEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_HELICE.ROT_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_ADOT' in table 'ENT_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_HELICE.ROT_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMB_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_HELICE.EMB_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMB_ADOT' in table 'ENT_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_HELICE.EMB_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_HELICE.QNTD_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_ADOT' in table 'ENT_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_HELICE.QNTD_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_HELICE.BLOCO_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO_ADOT' in table 'ENT_HELICE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_HELICE.BLOCO_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_HELICE.ROT_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROT_ADOTNull()
            Me(Me.tableENT_HELICE.ROT_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMB_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_HELICE.EMB_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMB_ADOTNull()
            Me(Me.tableENT_HELICE.EMB_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQNTD_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_HELICE.QNTD_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQNTD_ADOTNull()
            Me(Me.tableENT_HELICE.QNTD_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBLOCO_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_HELICE.BLOCO_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBLOCO_ADOTNull()
            Me(Me.tableENT_HELICE.BLOCO_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ENT_VAZADARow
        Inherits Global.System.Data.DataRow
        
        Private tableENT_VAZADA As ENT_VAZADADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENT_VAZADA = CType(Me.Table,ENT_VAZADADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_VAZADA.ROT_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_ADOT' in table 'ENT_VAZADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_VAZADA.ROT_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMB_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_VAZADA.EMB_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMB_ADOT' in table 'ENT_VAZADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_VAZADA.EMB_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_VAZADA.QNTD_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_ADOT' in table 'ENT_VAZADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_VAZADA.QNTD_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_VAZADA.BLOCO_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO_ADOT' in table 'ENT_VAZADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_VAZADA.BLOCO_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_VAZADA.ROT_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROT_ADOTNull()
            Me(Me.tableENT_VAZADA.ROT_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMB_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_VAZADA.EMB_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMB_ADOTNull()
            Me(Me.tableENT_VAZADA.EMB_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQNTD_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_VAZADA.QNTD_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQNTD_ADOTNull()
            Me(Me.tableENT_VAZADA.QNTD_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBLOCO_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_VAZADA.BLOCO_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBLOCO_ADOTNull()
            Me(Me.tableENT_VAZADA.BLOCO_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ENT_LAMARow
        Inherits Global.System.Data.DataRow
        
        Private tableENT_LAMA As ENT_LAMADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENT_LAMA = CType(Me.Table,ENT_LAMADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_LAMA.ROT_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_ADOT' in table 'ENT_LAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_LAMA.ROT_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMB_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_LAMA.EMB_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMB_ADOT' in table 'ENT_LAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_LAMA.EMB_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_LAMA.QNTD_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_ADOT' in table 'ENT_LAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_LAMA.QNTD_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_LAMA.BLOCO_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO_ADOT' in table 'ENT_LAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_LAMA.BLOCO_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_LAMA.ROT_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROT_ADOTNull()
            Me(Me.tableENT_LAMA.ROT_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMB_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_LAMA.EMB_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMB_ADOTNull()
            Me(Me.tableENT_LAMA.EMB_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQNTD_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_LAMA.QNTD_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQNTD_ADOTNull()
            Me(Me.tableENT_LAMA.QNTD_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBLOCO_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_LAMA.BLOCO_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBLOCO_ADOTNull()
            Me(Me.tableENT_LAMA.BLOCO_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ENT_MICRORow
        Inherits Global.System.Data.DataRow
        
        Private tableENT_MICRO As ENT_MICRODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENT_MICRO = CType(Me.Table,ENT_MICRODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_MICRO.ROT_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_ADOT' in table 'ENT_MICRO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_MICRO.ROT_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMB_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_MICRO.EMB_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMB_ADOT' in table 'ENT_MICRO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_MICRO.EMB_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_MICRO.QNTD_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_ADOT' in table 'ENT_MICRO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_MICRO.QNTD_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_MICRO.BLOCO_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO_ADOT' in table 'ENT_MICRO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_MICRO.BLOCO_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_MICRO.ROT_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetROT_ADOTNull()
            Me(Me.tableENT_MICRO.ROT_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMB_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_MICRO.EMB_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMB_ADOTNull()
            Me(Me.tableENT_MICRO.EMB_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQNTD_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_MICRO.QNTD_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQNTD_ADOTNull()
            Me(Me.tableENT_MICRO.QNTD_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBLOCO_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_MICRO.BLOCO_ADOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBLOCO_ADOTNull()
            Me(Me.tableENT_MICRO.BLOCO_ADOTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ENT_QUADRADARow
        Inherits Global.System.Data.DataRow
        
        Private tableENT_QUADRADA As ENT_QUADRADADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENT_QUADRADA = CType(Me.Table,ENT_QUADRADADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROT_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_QUADRADA.ROT_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROT_ADOT' in table 'ENT_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_QUADRADA.ROT_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMB_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_QUADRADA.EMB_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMB_ADOT' in table 'ENT_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_QUADRADA.EMB_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QNTD_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_QUADRADA.QNTD_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QNTD_ADOT' in table 'ENT_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_QUADRADA.QNTD_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLOCO_ADOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableENT_QUADRADA.BLOCO_ADOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOCO_ADOT' in table 'ENT_QUADRADA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENT_QUADRADA.BLOCO_ADOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsROT_ADOTNull() As Boolean
            Return Me.IsNull(Me.tableENT_QUADRADA.ROT_ADOTColumn)
        End Function
        
    End Class
    
End Class
End Namespace
