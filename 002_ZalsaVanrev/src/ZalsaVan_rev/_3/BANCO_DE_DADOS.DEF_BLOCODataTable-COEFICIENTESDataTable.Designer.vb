Option Strict Off
Option Explicit On

Namespace ZalsaVan_rev._3
Partial Public Class BANCO_DE_DADOS
    Inherits Global.System.Data.DataSet

    Partial Public Class DEF_BLOCODataTable
        Inherits Global.System.Data.TypedTableBase(Of DEF_BLOCORow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DEF_BLOCORowDeleted(Me, New DEF_BLOCORowChangeEvent(CType(e.Row, DEF_BLOCORow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DEF_BLOCORowDeleting(Me, New DEF_BLOCORowChangeEvent(CType(e.Row, DEF_BLOCORow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveDEF_BLOCORow(ByVal row As DEF_BLOCORow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BANCO_DE_DADOS = New BANCO_DE_DADOS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DEF_BLOCODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class COEFICIENTESDataTable
        Inherits Global.System.Data.TypedTableBase(Of COEFICIENTESRow)

        Private columnSOLO As Global.System.Data.DataColumn

        Private columnBROCA As Global.System.Data.DataColumn

        Private columnBROCA1 As Global.System.Data.DataColumn

        Private columnBROCA2 As Global.System.Data.DataColumn

        Private columnHELICE As Global.System.Data.DataColumn

        Private columnHELICE1 As Global.System.Data.DataColumn

        Private columnHELICE2 As Global.System.Data.DataColumn

        Private columnQUADRADA As Global.System.Data.DataColumn

        Private columnQUADRADA1 As Global.System.Data.DataColumn

        Private columnQUADRADA2 As Global.System.Data.DataColumn

        Private columnVAZADA As Global.System.Data.DataColumn

        Private columnVAZADA1 As Global.System.Data.DataColumn

        Private columnVAZADA2 As Global.System.Data.DataColumn

        Private columnRAIZ As Global.System.Data.DataColumn

        Private columnRAIZ1 As Global.System.Data.DataColumn

        Private columnRAIZ2 As Global.System.Data.DataColumn

        Private columnLAMA As Global.System.Data.DataColumn

        Private columnLAMA1 As Global.System.Data.DataColumn

        Private columnLAMA2 As Global.System.Data.DataColumn

        Private columnMICRO As Global.System.Data.DataColumn

        Private columnMICRO1 As Global.System.Data.DataColumn

        Private columnMICRO2 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "COEFICIENTES"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOLO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BROCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROCA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BROCA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROCA1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BROCA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROCA2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HELICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHELICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HELICE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHELICE1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HELICE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHELICE2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property QUADRADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUADRADA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property QUADRADA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUADRADA1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property QUADRADA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUADRADA2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VAZADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAZADA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VAZADA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAZADA1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VAZADA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAZADA2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RAIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAIZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RAIZ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAIZ1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RAIZ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAIZ2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAMA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LAMA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAMA1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LAMA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAMA2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MICROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICRO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MICRO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICRO1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MICRO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMICRO2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As COEFICIENTESRow
            Get
                Return CType(Me.Rows(index), COEFICIENTESRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event COEFICIENTESRowChanging As COEFICIENTESRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event COEFICIENTESRowChanged As COEFICIENTESRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event COEFICIENTESRowDeleting As COEFICIENTESRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event COEFICIENTESRowDeleted As COEFICIENTESRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddCOEFICIENTESRow(ByVal row As COEFICIENTESRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddCOEFICIENTESRow(ByVal SOLO As String, ByVal BROCA As String, ByVal BROCA1 As String, ByVal BROCA2 As String, ByVal HELICE As String, ByVal HELICE1 As String, ByVal HELICE2 As String, ByVal QUADRADA As String, ByVal QUADRADA1 As String, ByVal QUADRADA2 As String, ByVal VAZADA As String, ByVal VAZADA1 As String, ByVal VAZADA2 As String, ByVal RAIZ As String, ByVal RAIZ1 As String, ByVal RAIZ2 As String, ByVal LAMA As String, ByVal LAMA1 As String, ByVal LAMA2 As String, ByVal MICRO As String, ByVal MICRO1 As String, ByVal MICRO2 As String) As COEFICIENTESRow
            Dim rowCOEFICIENTESRow As COEFICIENTESRow = CType(Me.NewRow, COEFICIENTESRow)
            Dim columnValuesArray() As Object = New Object() {SOLO, BROCA, BROCA1, BROCA2, HELICE, HELICE1, HELICE2, QUADRADA, QUADRADA1, QUADRADA2, VAZADA, VAZADA1, VAZADA2, RAIZ, RAIZ1, RAIZ2, LAMA, LAMA1, LAMA2, MICRO, MICRO1, MICRO2}
            rowCOEFICIENTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCOEFICIENTESRow)
            Return rowCOEFICIENTESRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As COEFICIENTESDataTable = CType(MyBase.Clone, COEFICIENTESDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New COEFICIENTESDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnSOLO = MyBase.Columns("SOLO")
            Me.columnBROCA = MyBase.Columns("BROCA")
            Me.columnBROCA1 = MyBase.Columns("BROCA1")
            Me.columnBROCA2 = MyBase.Columns("BROCA2")
            Me.columnHELICE = MyBase.Columns("HELICE")
            Me.columnHELICE1 = MyBase.Columns("HELICE1")
            Me.columnHELICE2 = MyBase.Columns("HELICE2")
            Me.columnQUADRADA = MyBase.Columns("QUADRADA")
            Me.columnQUADRADA1 = MyBase.Columns("QUADRADA1")
            Me.columnQUADRADA2 = MyBase.Columns("QUADRADA2")
            Me.columnVAZADA = MyBase.Columns("VAZADA")
            Me.columnVAZADA1 = MyBase.Columns("VAZADA1")
            Me.columnVAZADA2 = MyBase.Columns("VAZADA2")
            Me.columnRAIZ = MyBase.Columns("RAIZ")
            Me.columnRAIZ1 = MyBase.Columns("RAIZ1")
            Me.columnRAIZ2 = MyBase.Columns("RAIZ2")
            Me.columnLAMA = MyBase.Columns("LAMA")
            Me.columnLAMA1 = MyBase.Columns("LAMA1")
            Me.columnLAMA2 = MyBase.Columns("LAMA2")
            Me.columnMICRO = MyBase.Columns("MICRO")
            Me.columnMICRO1 = MyBase.Columns("MICRO1")
            Me.columnMICRO2 = MyBase.Columns("MICRO2")
        End Sub

    End Class

End Class
End Namespace
