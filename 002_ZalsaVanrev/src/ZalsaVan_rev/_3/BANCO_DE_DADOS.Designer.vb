Namespace ZalsaVan_rev._3
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BANCO_DE_DADOS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BANCO_DE_DADOS
    Inherits Global.System.Data.DataSet
    
    Private tableTRAC_VAZADA As TRAC_VAZADADataTable
    
    Private tableFURO_01 As FURO_01DataTable
    
    Private tableFURO_02 As FURO_02DataTable
    
    Private tableFURO_03 As FURO_03DataTable
    
    Private tableFURO_04 As FURO_04DataTable
    
    Private tableFURO_05 As FURO_05DataTable
    
    Private tableFURO_06 As FURO_06DataTable
    
    Private tableEST_BROCA As EST_BROCADataTable
    
    Private tableEST_HELICE As EST_HELICEDataTable
    
    Private tableEST_RAIZ As EST_RAIZDataTable
    
    Private tableEST_QUADRADA As EST_QUADRADADataTable
    
    Private tableEST_MICRO As EST_MICRODataTable
    
    Private tableEST_LAMA As EST_LAMADataTable
    
    Private tableEST_VAZADA As EST_VAZADADataTable
    
    Private tablePILARES_CARGAS As PILARES_CARGASDataTable
    
    Private tableCOEFICIENTE_SEGURANCA As COEFICIENTE_SEGURANCADataTable
    
    Private tableDEFINICOES As DEFINICOESDataTable
    
    Private tableENT_BROCA As ENT_BROCADataTable
    
    Private tableENT_HELICE As ENT_HELICEDataTable
    
    Private tableENT_VAZADA As ENT_VAZADADataTable
    
    Private tableENT_LAMA As ENT_LAMADataTable
    
    Private tableENT_MICRO As ENT_MICRODataTable
    
    Private tableENT_QUADRADA As ENT_QUADRADADataTable
    
    Private tableENT_RAIZ As ENT_RAIZDataTable
    
    Private tableSOL_BROCA As SOL_BROCADataTable
    
    Private tableSOL_VAZADA As SOL_VAZADADataTable
    
    Private tableSOL_RAIZ As SOL_RAIZDataTable
    
    Private tableSOL_HELICE As SOL_HELICEDataTable
    
    Private tableSOL_QUADRADA As SOL_QUADRADADataTable
    
    Private tableSOL_LAMA As SOL_LAMADataTable
    
    Private tableSOL_MICRO As SOL_MICRODataTable
    
    Private tableCOMP_BROCA As COMP_BROCADataTable
    
    Private tableCOMP_HELICE As COMP_HELICEDataTable
    
    Private tableCOMP_LAMA As COMP_LAMADataTable
    
    Private tableCOMP_VAZADA As COMP_VAZADADataTable
    
    Private tableCOMP_RAIZ As COMP_RAIZDataTable
    
    Private tableCOMP_MICRO As COMP_MICRODataTable
    
    Private tableCOMP_QUADRADA As COMP_QUADRADADataTable
    
    Private tableTRAC_BROCA As TRAC_BROCADataTable
    
    Private tableTRAC_HELICE As TRAC_HELICEDataTable
    
    Private tableTRAC_LAMA As TRAC_LAMADataTable
    
    Private tableTRAC_MICRO As TRAC_MICRODataTable
    
    Private tableTRAC_QUADRADA As TRAC_QUADRADADataTable
    
    Private tableTRAC_RAIZ As TRAC_RAIZDataTable
    
    Private tableDEF_BLOCO As DEF_BLOCODataTable
    
    Private tableCOEFICIENTES As COEFICIENTESDataTable
    
    Private tableBLOCO_2 As BLOCO_2DataTable
    
    Private tableBLOCO_3_T_1 As BLOCO_3_T_1DataTable
    
    Private tableBLOCO_3_T_2 As BLOCO_3_T_2DataTable
    
    Private tableBLOCO_4 As BLOCO_4DataTable
    
    Private tableBLOCO_5_T_1 As BLOCO_5_T_1DataTable
    
    Private tableBLOCO_5_T_2 As BLOCO_5_T_2DataTable
    
    Private tableBLOCO_6 As BLOCO_6DataTable
    
    Private tableBLOCO_7 As BLOCO_7DataTable
    
    Private tableBLOCO_8 As BLOCO_8DataTable
    
    Private tableBLOCO_9 As BLOCO_9DataTable
    
    Private tableBLOCO_DUPLA As BLOCO_DUPLADataTable
    
    Private tableDADOS_OBRA As DADOS_OBRADataTable
    
    Private tableBLOCO_1 As BLOCO_1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TRAC_VAZADA")) Is Nothing) Then
                MyBase.Tables.Add(New TRAC_VAZADADataTable(ds.Tables("TRAC_VAZADA")))
            End If
            If (Not (ds.Tables("FURO_01")) Is Nothing) Then
                MyBase.Tables.Add(New FURO_01DataTable(ds.Tables("FURO_01")))
            End If
            If (Not (ds.Tables("FURO_02")) Is Nothing) Then
                MyBase.Tables.Add(New FURO_02DataTable(ds.Tables("FURO_02")))
            End If
            If (Not (ds.Tables("FURO_03")) Is Nothing) Then
                MyBase.Tables.Add(New FURO_03DataTable(ds.Tables("FURO_03")))
            End If
            If (Not (ds.Tables("FURO_04")) Is Nothing) Then
                MyBase.Tables.Add(New FURO_04DataTable(ds.Tables("FURO_04")))
            End If
            If (Not (ds.Tables("FURO_05")) Is Nothing) Then
                MyBase.Tables.Add(New FURO_05DataTable(ds.Tables("FURO_05")))
            End If
            If (Not (ds.Tables("FURO_06")) Is Nothing) Then
                MyBase.Tables.Add(New FURO_06DataTable(ds.Tables("FURO_06")))
            End If
            If (Not (ds.Tables("EST_BROCA")) Is Nothing) Then
                MyBase.Tables.Add(New EST_BROCADataTable(ds.Tables("EST_BROCA")))
            End If
            If (Not (ds.Tables("EST_HELICE")) Is Nothing) Then
                MyBase.Tables.Add(New EST_HELICEDataTable(ds.Tables("EST_HELICE")))
            End If
            If (Not (ds.Tables("EST_RAIZ")) Is Nothing) Then
                MyBase.Tables.Add(New EST_RAIZDataTable(ds.Tables("EST_RAIZ")))
            End If
            If (Not (ds.Tables("EST_QUADRADA")) Is Nothing) Then
                MyBase.Tables.Add(New EST_QUADRADADataTable(ds.Tables("EST_QUADRADA")))
            End If
            If (Not (ds.Tables("EST_MICRO")) Is Nothing) Then
                MyBase.Tables.Add(New EST_MICRODataTable(ds.Tables("EST_MICRO")))
            End If
            If (Not (ds.Tables("EST_LAMA")) Is Nothing) Then
                MyBase.Tables.Add(New EST_LAMADataTable(ds.Tables("EST_LAMA")))
            End If
            If (Not (ds.Tables("EST_VAZADA")) Is Nothing) Then
                MyBase.Tables.Add(New EST_VAZADADataTable(ds.Tables("EST_VAZADA")))
            End If
            If (Not (ds.Tables("PILARES_CARGAS")) Is Nothing) Then
                MyBase.Tables.Add(New PILARES_CARGASDataTable(ds.Tables("PILARES_CARGAS")))
            End If
            If (Not (ds.Tables("COEFICIENTE_SEGURANCA")) Is Nothing) Then
                MyBase.Tables.Add(New COEFICIENTE_SEGURANCADataTable(ds.Tables("COEFICIENTE_SEGURANCA")))
            End If
            If (Not (ds.Tables("DEFINICOES")) Is Nothing) Then
                MyBase.Tables.Add(New DEFINICOESDataTable(ds.Tables("DEFINICOES")))
            End If
            If (Not (ds.Tables("ENT_BROCA")) Is Nothing) Then
                MyBase.Tables.Add(New ENT_BROCADataTable(ds.Tables("ENT_BROCA")))
            End If
            If (Not (ds.Tables("ENT_HELICE")) Is Nothing) Then
                MyBase.Tables.Add(New ENT_HELICEDataTable(ds.Tables("ENT_HELICE")))
            End If
            If (Not (ds.Tables("ENT_VAZADA")) Is Nothing) Then
                MyBase.Tables.Add(New ENT_VAZADADataTable(ds.Tables("ENT_VAZADA")))
            End If
            If (Not (ds.Tables("ENT_LAMA")) Is Nothing) Then
                MyBase.Tables.Add(New ENT_LAMADataTable(ds.Tables("ENT_LAMA")))
            End If
            If (Not (ds.Tables("ENT_MICRO")) Is Nothing) Then
                MyBase.Tables.Add(New ENT_MICRODataTable(ds.Tables("ENT_MICRO")))
            End If
            If (Not (ds.Tables("ENT_QUADRADA")) Is Nothing) Then
                MyBase.Tables.Add(New ENT_QUADRADADataTable(ds.Tables("ENT_QUADRADA")))
            End If
            If (Not (ds.Tables("ENT_RAIZ")) Is Nothing) Then
                MyBase.Tables.Add(New ENT_RAIZDataTable(ds.Tables("ENT_RAIZ")))
            End If
            If (Not (ds.Tables("SOL_BROCA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_BROCADataTable(ds.Tables("SOL_BROCA")))
            End If
            If (Not (ds.Tables("SOL_VAZADA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_VAZADADataTable(ds.Tables("SOL_VAZADA")))
            End If
            If (Not (ds.Tables("SOL_RAIZ")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_RAIZDataTable(ds.Tables("SOL_RAIZ")))
            End If
            If (Not (ds.Tables("SOL_HELICE")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_HELICEDataTable(ds.Tables("SOL_HELICE")))
            End If
            If (Not (ds.Tables("SOL_QUADRADA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_QUADRADADataTable(ds.Tables("SOL_QUADRADA")))
            End If
            If (Not (ds.Tables("SOL_LAMA")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_LAMADataTable(ds.Tables("SOL_LAMA")))
            End If
            If (Not (ds.Tables("SOL_MICRO")) Is Nothing) Then
                MyBase.Tables.Add(New SOL_MICRODataTable(ds.Tables("SOL_MICRO")))
            End If
            If (Not (ds.Tables("COMP_BROCA")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_BROCADataTable(ds.Tables("COMP_BROCA")))
            End If
            If (Not (ds.Tables("COMP_HELICE")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_HELICEDataTable(ds.Tables("COMP_HELICE")))
            End If
            If (Not (ds.Tables("COMP_LAMA")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_LAMADataTable(ds.Tables("COMP_LAMA")))
            End If
            If (Not (ds.Tables("COMP_VAZADA")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_VAZADADataTable(ds.Tables("COMP_VAZADA")))
            End If
            If (Not (ds.Tables("COMP_RAIZ")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_RAIZDataTable(ds.Tables("COMP_RAIZ")))
            End If
            If (Not (ds.Tables("COMP_MICRO")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_MICRODataTable(ds.Tables("COMP_MICRO")))
            End If
            If (Not (ds.Tables("COMP_QUADRADA")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_QUADRADADataTable(ds.Tables("COMP_QUADRADA")))
            End If
            If (Not (ds.Tables("TRAC_BROCA")) Is Nothing) Then
                MyBase.Tables.Add(New TRAC_BROCADataTable(ds.Tables("TRAC_BROCA")))
            End If
            If (Not (ds.Tables("TRAC_HELICE")) Is Nothing) Then
                MyBase.Tables.Add(New TRAC_HELICEDataTable(ds.Tables("TRAC_HELICE")))
            End If
            If (Not (ds.Tables("TRAC_LAMA")) Is Nothing) Then
                MyBase.Tables.Add(New TRAC_LAMADataTable(ds.Tables("TRAC_LAMA")))
            End If
            If (Not (ds.Tables("TRAC_MICRO")) Is Nothing) Then
                MyBase.Tables.Add(New TRAC_MICRODataTable(ds.Tables("TRAC_MICRO")))
            End If
            If (Not (ds.Tables("TRAC_QUADRADA")) Is Nothing) Then
                MyBase.Tables.Add(New TRAC_QUADRADADataTable(ds.Tables("TRAC_QUADRADA")))
            End If
            If (Not (ds.Tables("TRAC_RAIZ")) Is Nothing) Then
                MyBase.Tables.Add(New TRAC_RAIZDataTable(ds.Tables("TRAC_RAIZ")))
            End If
            If (Not (ds.Tables("DEF_BLOCO")) Is Nothing) Then
                MyBase.Tables.Add(New DEF_BLOCODataTable(ds.Tables("DEF_BLOCO")))
            End If
            If (Not (ds.Tables("COEFICIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New COEFICIENTESDataTable(ds.Tables("COEFICIENTES")))
            End If
            If (Not (ds.Tables("BLOCO_2")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_2DataTable(ds.Tables("BLOCO_2")))
            End If
            If (Not (ds.Tables("BLOCO_3_T_1")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_3_T_1DataTable(ds.Tables("BLOCO_3_T_1")))
            End If
            If (Not (ds.Tables("BLOCO_3_T_2")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_3_T_2DataTable(ds.Tables("BLOCO_3_T_2")))
            End If
            If (Not (ds.Tables("BLOCO_4")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_4DataTable(ds.Tables("BLOCO_4")))
            End If
            If (Not (ds.Tables("BLOCO_5_T_1")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_5_T_1DataTable(ds.Tables("BLOCO_5_T_1")))
            End If
            If (Not (ds.Tables("BLOCO_5_T_2")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_5_T_2DataTable(ds.Tables("BLOCO_5_T_2")))
            End If
            If (Not (ds.Tables("BLOCO_6")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_6DataTable(ds.Tables("BLOCO_6")))
            End If
            If (Not (ds.Tables("BLOCO_7")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_7DataTable(ds.Tables("BLOCO_7")))
            End If
            If (Not (ds.Tables("BLOCO_8")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_8DataTable(ds.Tables("BLOCO_8")))
            End If
            If (Not (ds.Tables("BLOCO_9")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_9DataTable(ds.Tables("BLOCO_9")))
            End If
            If (Not (ds.Tables("BLOCO_DUPLA")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_DUPLADataTable(ds.Tables("BLOCO_DUPLA")))
            End If
            If (Not (ds.Tables("DADOS_OBRA")) Is Nothing) Then
                MyBase.Tables.Add(New DADOS_OBRADataTable(ds.Tables("DADOS_OBRA")))
            End If
            If (Not (ds.Tables("BLOCO_1")) Is Nothing) Then
                MyBase.Tables.Add(New BLOCO_1DataTable(ds.Tables("BLOCO_1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRAC_VAZADA() As TRAC_VAZADADataTable
        Get
            Return Me.tableTRAC_VAZADA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FURO_01() As FURO_01DataTable
        Get
            Return Me.tableFURO_01
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FURO_02() As FURO_02DataTable
        Get
            Return Me.tableFURO_02
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FURO_03() As FURO_03DataTable
        Get
            Return Me.tableFURO_03
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FURO_04() As FURO_04DataTable
        Get
            Return Me.tableFURO_04
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FURO_05() As FURO_05DataTable
        Get
            Return Me.tableFURO_05
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FURO_06() As FURO_06DataTable
        Get
            Return Me.tableFURO_06
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EST_BROCA() As EST_BROCADataTable
        Get
            Return Me.tableEST_BROCA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EST_HELICE() As EST_HELICEDataTable
        Get
            Return Me.tableEST_HELICE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EST_RAIZ() As EST_RAIZDataTable
        Get
            Return Me.tableEST_RAIZ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EST_QUADRADA() As EST_QUADRADADataTable
        Get
            Return Me.tableEST_QUADRADA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EST_MICRO() As EST_MICRODataTable
        Get
            Return Me.tableEST_MICRO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EST_LAMA() As EST_LAMADataTable
        Get
            Return Me.tableEST_LAMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EST_VAZADA() As EST_VAZADADataTable
        Get
            Return Me.tableEST_VAZADA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PILARES_CARGAS() As PILARES_CARGASDataTable
        Get
            Return Me.tablePILARES_CARGAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COEFICIENTE_SEGURANCA() As COEFICIENTE_SEGURANCADataTable
        Get
            Return Me.tableCOEFICIENTE_SEGURANCA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DEFINICOES() As DEFINICOESDataTable
        Get
            Return Me.tableDEFINICOES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENT_BROCA() As ENT_BROCADataTable
        Get
            Return Me.tableENT_BROCA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENT_HELICE() As ENT_HELICEDataTable
        Get
            Return Me.tableENT_HELICE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENT_VAZADA() As ENT_VAZADADataTable
        Get
            Return Me.tableENT_VAZADA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENT_LAMA() As ENT_LAMADataTable
        Get
            Return Me.tableENT_LAMA
        End Get
    End Property
    
End Class
End Namespace
