Option Strict Off
Option Explicit On

Namespace ZalsaVan_rev._3
Partial Public Class BANCO_DE_DADOS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTRAC_VAZADA = CType(MyBase.Tables("TRAC_VAZADA"),TRAC_VAZADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRAC_VAZADA) Is Nothing) Then
                Me.tableTRAC_VAZADA.InitVars
            End If
        End If
        Me.tableFURO_01 = CType(MyBase.Tables("FURO_01"),FURO_01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFURO_01) Is Nothing) Then
                Me.tableFURO_01.InitVars
            End If
        End If
        Me.tableFURO_02 = CType(MyBase.Tables("FURO_02"),FURO_02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFURO_02) Is Nothing) Then
                Me.tableFURO_02.InitVars
            End If
        End If
        Me.tableFURO_03 = CType(MyBase.Tables("FURO_03"),FURO_03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFURO_03) Is Nothing) Then
                Me.tableFURO_03.InitVars
            End If
        End If
        Me.tableFURO_04 = CType(MyBase.Tables("FURO_04"),FURO_04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFURO_04) Is Nothing) Then
                Me.tableFURO_04.InitVars
            End If
        End If
        Me.tableFURO_05 = CType(MyBase.Tables("FURO_05"),FURO_05DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFURO_05) Is Nothing) Then
                Me.tableFURO_05.InitVars
            End If
        End If
        Me.tableFURO_06 = CType(MyBase.Tables("FURO_06"),FURO_06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFURO_06) Is Nothing) Then
                Me.tableFURO_06.InitVars
            End If
        End If
        Me.tableEST_BROCA = CType(MyBase.Tables("EST_BROCA"),EST_BROCADataTable)
        If (initTable = true) Then
            If (Not (Me.tableEST_BROCA) Is Nothing) Then
                Me.tableEST_BROCA.InitVars
            End If
        End If
        Me.tableEST_HELICE = CType(MyBase.Tables("EST_HELICE"),EST_HELICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEST_HELICE) Is Nothing) Then
                Me.tableEST_HELICE.InitVars
            End If
        End If
        Me.tableEST_RAIZ = CType(MyBase.Tables("EST_RAIZ"),EST_RAIZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEST_RAIZ) Is Nothing) Then
                Me.tableEST_RAIZ.InitVars
            End If
        End If
        Me.tableEST_QUADRADA = CType(MyBase.Tables("EST_QUADRADA"),EST_QUADRADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableEST_QUADRADA) Is Nothing) Then
                Me.tableEST_QUADRADA.InitVars
            End If
        End If
        Me.tableEST_MICRO = CType(MyBase.Tables("EST_MICRO"),EST_MICRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableEST_MICRO) Is Nothing) Then
                Me.tableEST_MICRO.InitVars
            End If
        End If
        Me.tableEST_LAMA = CType(MyBase.Tables("EST_LAMA"),EST_LAMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableEST_LAMA) Is Nothing) Then
                Me.tableEST_LAMA.InitVars
            End If
        End If
        Me.tableEST_VAZADA = CType(MyBase.Tables("EST_VAZADA"),EST_VAZADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableEST_VAZADA) Is Nothing) Then
                Me.tableEST_VAZADA.InitVars
            End If
        End If
        Me.tablePILARES_CARGAS = CType(MyBase.Tables("PILARES_CARGAS"),PILARES_CARGASDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePILARES_CARGAS) Is Nothing) Then
                Me.tablePILARES_CARGAS.InitVars
            End If
        End If
        Me.tableCOEFICIENTE_SEGURANCA = CType(MyBase.Tables("COEFICIENTE_SEGURANCA"),COEFICIENTE_SEGURANCADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOEFICIENTE_SEGURANCA) Is Nothing) Then
                Me.tableCOEFICIENTE_SEGURANCA.InitVars
            End If
        End If
        Me.tableDEFINICOES = CType(MyBase.Tables("DEFINICOES"),DEFINICOESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEFINICOES) Is Nothing) Then
                Me.tableDEFINICOES.InitVars
            End If
        End If
        Me.tableENT_BROCA = CType(MyBase.Tables("ENT_BROCA"),ENT_BROCADataTable)
        If (initTable = true) Then
            If (Not (Me.tableENT_BROCA) Is Nothing) Then
                Me.tableENT_BROCA.InitVars
            End If
        End If
        Me.tableENT_HELICE = CType(MyBase.Tables("ENT_HELICE"),ENT_HELICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENT_HELICE) Is Nothing) Then
                Me.tableENT_HELICE.InitVars
            End If
        End If
        Me.tableENT_VAZADA = CType(MyBase.Tables("ENT_VAZADA"),ENT_VAZADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableENT_VAZADA) Is Nothing) Then
                Me.tableENT_VAZADA.InitVars
            End If
        End If
        Me.tableENT_LAMA = CType(MyBase.Tables("ENT_LAMA"),ENT_LAMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableENT_LAMA) Is Nothing) Then
                Me.tableENT_LAMA.InitVars
            End If
        End If
        Me.tableENT_MICRO = CType(MyBase.Tables("ENT_MICRO"),ENT_MICRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableENT_MICRO) Is Nothing) Then
                Me.tableENT_MICRO.InitVars
            End If
        End If
        Me.tableENT_QUADRADA = CType(MyBase.Tables("ENT_QUADRADA"),ENT_QUADRADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableENT_QUADRADA) Is Nothing) Then
                Me.tableENT_QUADRADA.InitVars
            End If
        End If
        Me.tableENT_RAIZ = CType(MyBase.Tables("ENT_RAIZ"),ENT_RAIZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENT_RAIZ) Is Nothing) Then
                Me.tableENT_RAIZ.InitVars
            End If
        End If
        Me.tableSOL_BROCA = CType(MyBase.Tables("SOL_BROCA"),SOL_BROCADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_BROCA) Is Nothing) Then
                Me.tableSOL_BROCA.InitVars
            End If
        End If
        Me.tableSOL_VAZADA = CType(MyBase.Tables("SOL_VAZADA"),SOL_VAZADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_VAZADA) Is Nothing) Then
                Me.tableSOL_VAZADA.InitVars
            End If
        End If
        Me.tableSOL_RAIZ = CType(MyBase.Tables("SOL_RAIZ"),SOL_RAIZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_RAIZ) Is Nothing) Then
                Me.tableSOL_RAIZ.InitVars
            End If
        End If
        Me.tableSOL_HELICE = CType(MyBase.Tables("SOL_HELICE"),SOL_HELICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_HELICE) Is Nothing) Then
                Me.tableSOL_HELICE.InitVars
            End If
        End If
        Me.tableSOL_QUADRADA = CType(MyBase.Tables("SOL_QUADRADA"),SOL_QUADRADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_QUADRADA) Is Nothing) Then
                Me.tableSOL_QUADRADA.InitVars
            End If
        End If
        Me.tableSOL_LAMA = CType(MyBase.Tables("SOL_LAMA"),SOL_LAMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_LAMA) Is Nothing) Then
                Me.tableSOL_LAMA.InitVars
            End If
        End If
        Me.tableSOL_MICRO = CType(MyBase.Tables("SOL_MICRO"),SOL_MICRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOL_MICRO) Is Nothing) Then
                Me.tableSOL_MICRO.InitVars
            End If
        End If
        Me.tableCOMP_BROCA = CType(MyBase.Tables("COMP_BROCA"),COMP_BROCADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_BROCA) Is Nothing) Then
                Me.tableCOMP_BROCA.InitVars
            End If
        End If
        Me.tableCOMP_HELICE = CType(MyBase.Tables("COMP_HELICE"),COMP_HELICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_HELICE) Is Nothing) Then
                Me.tableCOMP_HELICE.InitVars
            End If
        End If
        Me.tableCOMP_LAMA = CType(MyBase.Tables("COMP_LAMA"),COMP_LAMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_LAMA) Is Nothing) Then
                Me.tableCOMP_LAMA.InitVars
            End If
        End If
        Me.tableCOMP_VAZADA = CType(MyBase.Tables("COMP_VAZADA"),COMP_VAZADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_VAZADA) Is Nothing) Then
                Me.tableCOMP_VAZADA.InitVars
            End If
        End If
        Me.tableCOMP_RAIZ = CType(MyBase.Tables("COMP_RAIZ"),COMP_RAIZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_RAIZ) Is Nothing) Then
                Me.tableCOMP_RAIZ.InitVars
            End If
        End If
        Me.tableCOMP_MICRO = CType(MyBase.Tables("COMP_MICRO"),COMP_MICRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_MICRO) Is Nothing) Then
                Me.tableCOMP_MICRO.InitVars
            End If
        End If
        Me.tableCOMP_QUADRADA = CType(MyBase.Tables("COMP_QUADRADA"),COMP_QUADRADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_QUADRADA) Is Nothing) Then
                Me.tableCOMP_QUADRADA.InitVars
            End If
        End If
        Me.tableTRAC_BROCA = CType(MyBase.Tables("TRAC_BROCA"),TRAC_BROCADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRAC_BROCA) Is Nothing) Then
                Me.tableTRAC_BROCA.InitVars
            End If
        End If
        Me.tableTRAC_HELICE = CType(MyBase.Tables("TRAC_HELICE"),TRAC_HELICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRAC_HELICE) Is Nothing) Then
                Me.tableTRAC_HELICE.InitVars
            End If
        End If
        Me.tableTRAC_LAMA = CType(MyBase.Tables("TRAC_LAMA"),TRAC_LAMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRAC_LAMA) Is Nothing) Then
                Me.tableTRAC_LAMA.InitVars
            End If
        End If
        Me.tableTRAC_MICRO = CType(MyBase.Tables("TRAC_MICRO"),TRAC_MICRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRAC_MICRO) Is Nothing) Then
                Me.tableTRAC_MICRO.InitVars
            End If
        End If
        Me.tableTRAC_QUADRADA = CType(MyBase.Tables("TRAC_QUADRADA"),TRAC_QUADRADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRAC_QUADRADA) Is Nothing) Then
                Me.tableTRAC_QUADRADA.InitVars
            End If
        End If
        Me.tableTRAC_RAIZ = CType(MyBase.Tables("TRAC_RAIZ"),TRAC_RAIZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRAC_RAIZ) Is Nothing) Then
                Me.tableTRAC_RAIZ.InitVars
            End If
        End If
        Me.tableDEF_BLOCO = CType(MyBase.Tables("DEF_BLOCO"),DEF_BLOCODataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEF_BLOCO) Is Nothing) Then
                Me.tableDEF_BLOCO.InitVars
            End If
        End If
        Me.tableCOEFICIENTES = CType(MyBase.Tables("COEFICIENTES"),COEFICIENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOEFICIENTES) Is Nothing) Then
                Me.tableCOEFICIENTES.InitVars
            End If
        End If
        Me.tableBLOCO_2 = CType(MyBase.Tables("BLOCO_2"),BLOCO_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_2) Is Nothing) Then
                Me.tableBLOCO_2.InitVars
            End If
        End If
        Me.tableBLOCO_3_T_1 = CType(MyBase.Tables("BLOCO_3_T_1"),BLOCO_3_T_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_3_T_1) Is Nothing) Then
                Me.tableBLOCO_3_T_1.InitVars
            End If
        End If
        Me.tableBLOCO_3_T_2 = CType(MyBase.Tables("BLOCO_3_T_2"),BLOCO_3_T_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_3_T_2) Is Nothing) Then
                Me.tableBLOCO_3_T_2.InitVars
            End If
        End If
        Me.tableBLOCO_4 = CType(MyBase.Tables("BLOCO_4"),BLOCO_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_4) Is Nothing) Then
                Me.tableBLOCO_4.InitVars
            End If
        End If
        Me.tableBLOCO_5_T_1 = CType(MyBase.Tables("BLOCO_5_T_1"),BLOCO_5_T_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_5_T_1) Is Nothing) Then
                Me.tableBLOCO_5_T_1.InitVars
            End If
        End If
        Me.tableBLOCO_5_T_2 = CType(MyBase.Tables("BLOCO_5_T_2"),BLOCO_5_T_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_5_T_2) Is Nothing) Then
                Me.tableBLOCO_5_T_2.InitVars
            End If
        End If
        Me.tableBLOCO_6 = CType(MyBase.Tables("BLOCO_6"),BLOCO_6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_6) Is Nothing) Then
                Me.tableBLOCO_6.InitVars
            End If
        End If
        Me.tableBLOCO_7 = CType(MyBase.Tables("BLOCO_7"),BLOCO_7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_7) Is Nothing) Then
                Me.tableBLOCO_7.InitVars
            End If
        End If
        Me.tableBLOCO_8 = CType(MyBase.Tables("BLOCO_8"),BLOCO_8DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_8) Is Nothing) Then
                Me.tableBLOCO_8.InitVars
            End If
        End If
        Me.tableBLOCO_9 = CType(MyBase.Tables("BLOCO_9"),BLOCO_9DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_9) Is Nothing) Then
                Me.tableBLOCO_9.InitVars
            End If
        End If
        Me.tableBLOCO_DUPLA = CType(MyBase.Tables("BLOCO_DUPLA"),BLOCO_DUPLADataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_DUPLA) Is Nothing) Then
                Me.tableBLOCO_DUPLA.InitVars
            End If
        End If
        Me.tableDADOS_OBRA = CType(MyBase.Tables("DADOS_OBRA"),DADOS_OBRADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDADOS_OBRA) Is Nothing) Then
                Me.tableDADOS_OBRA.InitVars
            End If
        End If
        Me.tableBLOCO_1 = CType(MyBase.Tables("BLOCO_1"),BLOCO_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLOCO_1) Is Nothing) Then
                Me.tableBLOCO_1.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
