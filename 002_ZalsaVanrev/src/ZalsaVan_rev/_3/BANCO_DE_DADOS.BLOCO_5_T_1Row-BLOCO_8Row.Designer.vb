Namespace ZalsaVan_rev._3
Partial Public Class BANCO_DE_DADOS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BLOCO_5_T_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableBLOCO_5_T_1 As BLOCO_5_T_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCNull()
            Me(Me.tableBLOCO_5_T_1.CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDNull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_5_T_1.DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDNull()
            Me(Me.tableBLOCO_5_T_1.DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsALTURANull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_5_T_1.ALTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetALTURANull()
            Me(Me.tableBLOCO_5_T_1.ALTURAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BLOCO_5_T_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableBLOCO_5_T_2 As BLOCO_5_T_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBLOCO_5_T_2 = CType(Me.Table,BLOCO_5_T_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_5_T_2.NOMEColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME' in table 'BLOCO_5_T_2' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_5_T_2.NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_5_T_2.EColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E' in table 'BLOCO_5_T_2' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_5_T_2.EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LARGURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_5_T_2.LARGURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LARGURA' in table 'BLOCO_5_T_2' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_5_T_2.LARGURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALTURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_5_T_2.ALTURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALTURA' in table 'BLOCO_5_T_2' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_5_T_2.ALTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPRIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_5_T_2.COMPRIMENTOColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPRIMENTO' in table 'BLOCO_5_T_2' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_5_T_2.COMPRIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOMENull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_5_T_2.NOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOMENull()
            Me(Me.tableBLOCO_5_T_2.NOMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsENull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_5_T_2.EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetENull()
            Me(Me.tableBLOCO_5_T_2.EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLARGURANull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_5_T_2.LARGURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLARGURANull()
            Me(Me.tableBLOCO_5_T_2.LARGURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsALTURANull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_5_T_2.ALTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetALTURANull()
            Me(Me.tableBLOCO_5_T_2.ALTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOMPRIMENTONull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_5_T_2.COMPRIMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOMPRIMENTONull()
            Me(Me.tableBLOCO_5_T_2.COMPRIMENTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BLOCO_6Row
        Inherits Global.System.Data.DataRow
        
        Private tableBLOCO_6 As BLOCO_6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBLOCO_6 = CType(Me.Table,BLOCO_6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_6.NOMEColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME' in table 'BLOCO_6' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_6.NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_6.EColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E' in table 'BLOCO_6' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_6.EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LARGURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_6.LARGURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LARGURA' in table 'BLOCO_6' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_6.LARGURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALTURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_6.ALTURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALTURA' in table 'BLOCO_6' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_6.ALTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPRIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_6.COMPRIMENTOColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPRIMENTO' in table 'BLOCO_6' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_6.COMPRIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOMENull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_6.NOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOMENull()
            Me(Me.tableBLOCO_6.NOMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsENull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_6.EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetENull()
            Me(Me.tableBLOCO_6.EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLARGURANull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_6.LARGURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLARGURANull()
            Me(Me.tableBLOCO_6.LARGURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsALTURANull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_6.ALTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetALTURANull()
            Me(Me.tableBLOCO_6.ALTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOMPRIMENTONull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_6.COMPRIMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOMPRIMENTONull()
            Me(Me.tableBLOCO_6.COMPRIMENTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BLOCO_7Row
        Inherits Global.System.Data.DataRow
        
        Private tableBLOCO_7 As BLOCO_7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBLOCO_7 = CType(Me.Table,BLOCO_7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_7.NOMEColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME' in table 'BLOCO_7' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_7.NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_7.EColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E' in table 'BLOCO_7' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_7.EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LARGURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_7.LARGURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LARGURA' in table 'BLOCO_7' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_7.LARGURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALTURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_7.ALTURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALTURA' in table 'BLOCO_7' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_7.ALTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPRIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_7.COMPRIMENTOColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPRIMENTO' in table 'BLOCO_7' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_7.COMPRIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOMENull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_7.NOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOMENull()
            Me(Me.tableBLOCO_7.NOMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsENull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_7.EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetENull()
            Me(Me.tableBLOCO_7.EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLARGURANull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_7.LARGURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLARGURANull()
            Me(Me.tableBLOCO_7.LARGURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsALTURANull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_7.ALTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetALTURANull()
            Me(Me.tableBLOCO_7.ALTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOMPRIMENTONull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_7.COMPRIMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOMPRIMENTONull()
            Me(Me.tableBLOCO_7.COMPRIMENTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BLOCO_8Row
        Inherits Global.System.Data.DataRow
        
        Private tableBLOCO_8 As BLOCO_8DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBLOCO_8 = CType(Me.Table,BLOCO_8DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_8.NOMEColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME' in table 'BLOCO_8' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_8.NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_8.EColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E' in table 'BLOCO_8' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_8.EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LARGURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_8.LARGURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LARGURA' in table 'BLOCO_8' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_8.LARGURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALTURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_8.ALTURAColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALTURA' in table 'BLOCO_8' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_8.ALTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPRIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLOCO_8.COMPRIMENTOColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPRIMENTO' in table 'BLOCO_8' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableBLOCO_8.COMPRIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOMENull() As Boolean
            Return Me.IsNull(Me.tableBLOCO_8.NOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOMENull()
            Me(Me.tableBLOCO_8.NOMEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
