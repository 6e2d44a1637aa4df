Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VM2XDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VM2XDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMesstellen As MesstellenDataTable
    
    Private tableGeräte As GeräteDataTable
    
    Private tableMessorte As MessorteDataTable
    
    Private tableMessmodi As MessmodiDataTable
    
    Private tableMesswerte As MesswerteDataTable
    
    Private tableAntriebsarten As AntriebsartenDataTable
    
    Private tableAntriebskonfiguration As AntriebskonfigurationDataTable
    
    Private tableMaschinenarten As MaschinenartenDataTable
    
    Private tableProjekte As ProjekteDataTable
    
    Private tableAchslagen As AchslagenDataTable
    
    Private relationMesstellen_Messwerte As Global.System.Data.DataRelation
    
    Private relationMessorte_Messtellen As Global.System.Data.DataRelation
    
    Private relationProjekte_Messorte As Global.System.Data.DataRelation
    
    Private relationMaschinenarten_Messorte As Global.System.Data.DataRelation
    
    Private relationAntriebsarten_Messorte As Global.System.Data.DataRelation
    
    Private relationAntriebskonfiguration_Messorte As Global.System.Data.DataRelation
    
    Private relationMessmodi_Messtellen As Global.System.Data.DataRelation
    
    Private relationAchslagen_Messtellen As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Messtellen")) Is Nothing) Then
                MyBase.Tables.Add(New MesstellenDataTable(ds.Tables("Messtellen")))
            End If
            If (Not (ds.Tables("Geräte")) Is Nothing) Then
                MyBase.Tables.Add(New GeräteDataTable(ds.Tables("Geräte")))
            End If
            If (Not (ds.Tables("Messorte")) Is Nothing) Then
                MyBase.Tables.Add(New MessorteDataTable(ds.Tables("Messorte")))
            End If
            If (Not (ds.Tables("Messmodi")) Is Nothing) Then
                MyBase.Tables.Add(New MessmodiDataTable(ds.Tables("Messmodi")))
            End If
            If (Not (ds.Tables("Messwerte")) Is Nothing) Then
                MyBase.Tables.Add(New MesswerteDataTable(ds.Tables("Messwerte")))
            End If
            If (Not (ds.Tables("Antriebsarten")) Is Nothing) Then
                MyBase.Tables.Add(New AntriebsartenDataTable(ds.Tables("Antriebsarten")))
            End If
            If (Not (ds.Tables("Antriebskonfiguration")) Is Nothing) Then
                MyBase.Tables.Add(New AntriebskonfigurationDataTable(ds.Tables("Antriebskonfiguration")))
            End If
            If (Not (ds.Tables("Maschinenarten")) Is Nothing) Then
                MyBase.Tables.Add(New MaschinenartenDataTable(ds.Tables("Maschinenarten")))
            End If
            If (Not (ds.Tables("Projekte")) Is Nothing) Then
                MyBase.Tables.Add(New ProjekteDataTable(ds.Tables("Projekte")))
            End If
            If (Not (ds.Tables("Achslagen")) Is Nothing) Then
                MyBase.Tables.Add(New AchslagenDataTable(ds.Tables("Achslagen")))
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
    Public ReadOnly Property Messtellen() As MesstellenDataTable
        Get
            Return Me.tableMesstellen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Geräte() As GeräteDataTable
        Get
            Return Me.tableGeräte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Messorte() As MessorteDataTable
        Get
            Return Me.tableMessorte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Messmodi() As MessmodiDataTable
        Get
            Return Me.tableMessmodi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Messwerte() As MesswerteDataTable
        Get
            Return Me.tableMesswerte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Antriebsarten() As AntriebsartenDataTable
        Get
            Return Me.tableAntriebsarten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Antriebskonfiguration() As AntriebskonfigurationDataTable
        Get
            Return Me.tableAntriebskonfiguration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Maschinenarten() As MaschinenartenDataTable
        Get
            Return Me.tableMaschinenarten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Projekte() As ProjekteDataTable
        Get
            Return Me.tableProjekte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Achslagen() As AchslagenDataTable
        Get
            Return Me.tableAchslagen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As VM2XDataSet = CType(MyBase.Clone,VM2XDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Messtellen")) Is Nothing) Then
                MyBase.Tables.Add(New MesstellenDataTable(ds.Tables("Messtellen")))
            End If
            If (Not (ds.Tables("Geräte")) Is Nothing) Then
                MyBase.Tables.Add(New GeräteDataTable(ds.Tables("Geräte")))
            End If
            If (Not (ds.Tables("Messorte")) Is Nothing) Then
                MyBase.Tables.Add(New MessorteDataTable(ds.Tables("Messorte")))
            End If
            If (Not (ds.Tables("Messmodi")) Is Nothing) Then
                MyBase.Tables.Add(New MessmodiDataTable(ds.Tables("Messmodi")))
            End If
            If (Not (ds.Tables("Messwerte")) Is Nothing) Then
                MyBase.Tables.Add(New MesswerteDataTable(ds.Tables("Messwerte")))
            End If
            If (Not (ds.Tables("Antriebsarten")) Is Nothing) Then
                MyBase.Tables.Add(New AntriebsartenDataTable(ds.Tables("Antriebsarten")))
            End If
            If (Not (ds.Tables("Antriebskonfiguration")) Is Nothing) Then
                MyBase.Tables.Add(New AntriebskonfigurationDataTable(ds.Tables("Antriebskonfiguration")))
            End If
            If (Not (ds.Tables("Maschinenarten")) Is Nothing) Then
                MyBase.Tables.Add(New MaschinenartenDataTable(ds.Tables("Maschinenarten")))
            End If
            If (Not (ds.Tables("Projekte")) Is Nothing) Then
                MyBase.Tables.Add(New ProjekteDataTable(ds.Tables("Projekte")))
            End If
            If (Not (ds.Tables("Achslagen")) Is Nothing) Then
                MyBase.Tables.Add(New AchslagenDataTable(ds.Tables("Achslagen")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableMesstellen = CType(MyBase.Tables("Messtellen"),MesstellenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMesstellen) Is Nothing) Then
                Me.tableMesstellen.InitVars
            End If
        End If
        Me.tableGeräte = CType(MyBase.Tables("Geräte"),GeräteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeräte) Is Nothing) Then
                Me.tableGeräte.InitVars
            End If
        End If
        Me.tableMessorte = CType(MyBase.Tables("Messorte"),MessorteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessorte) Is Nothing) Then
                Me.tableMessorte.InitVars
            End If
        End If
        Me.tableMessmodi = CType(MyBase.Tables("Messmodi"),MessmodiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessmodi) Is Nothing) Then
                Me.tableMessmodi.InitVars
            End If
        End If
        Me.tableMesswerte = CType(MyBase.Tables("Messwerte"),MesswerteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMesswerte) Is Nothing) Then
                Me.tableMesswerte.InitVars
            End If
        End If
        Me.tableAntriebsarten = CType(MyBase.Tables("Antriebsarten"),AntriebsartenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntriebsarten) Is Nothing) Then
                Me.tableAntriebsarten.InitVars
            End If
        End If
        Me.tableAntriebskonfiguration = CType(MyBase.Tables("Antriebskonfiguration"),AntriebskonfigurationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntriebskonfiguration) Is Nothing) Then
                Me.tableAntriebskonfiguration.InitVars
            End If
        End If
        Me.tableMaschinenarten = CType(MyBase.Tables("Maschinenarten"),MaschinenartenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaschinenarten) Is Nothing) Then
                Me.tableMaschinenarten.InitVars
            End If
        End If
        Me.tableProjekte = CType(MyBase.Tables("Projekte"),ProjekteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjekte) Is Nothing) Then
                Me.tableProjekte.InitVars
            End If
        End If
        Me.tableAchslagen = CType(MyBase.Tables("Achslagen"),AchslagenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAchslagen) Is Nothing) Then
                Me.tableAchslagen.InitVars
            End If
        End If
        Me.relationMesstellen_Messwerte = Me.Relations("Messtellen_Messwerte")
        Me.relationMessorte_Messtellen = Me.Relations("Messorte_Messtellen")
        Me.relationProjekte_Messorte = Me.Relations("Projekte_Messorte")
        Me.relationMaschinenarten_Messorte = Me.Relations("Maschinenarten_Messorte")
        Me.relationAntriebsarten_Messorte = Me.Relations("Antriebsarten_Messorte")
        Me.relationAntriebskonfiguration_Messorte = Me.Relations("Antriebskonfiguration_Messorte")
        Me.relationMessmodi_Messtellen = Me.Relations("Messmodi_Messtellen")
        Me.relationAchslagen_Messtellen = Me.Relations("Achslagen_Messtellen")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "VM2XDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VM2XDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMesstellen = New MesstellenDataTable()
        MyBase.Tables.Add(Me.tableMesstellen)
        Me.tableGeräte = New GeräteDataTable()
        MyBase.Tables.Add(Me.tableGeräte)
        Me.tableMessorte = New MessorteDataTable()
        MyBase.Tables.Add(Me.tableMessorte)
        Me.tableMessmodi = New MessmodiDataTable()
        MyBase.Tables.Add(Me.tableMessmodi)
        Me.tableMesswerte = New MesswerteDataTable()
        MyBase.Tables.Add(Me.tableMesswerte)
        Me.tableAntriebsarten = New AntriebsartenDataTable()
        MyBase.Tables.Add(Me.tableAntriebsarten)
        Me.tableAntriebskonfiguration = New AntriebskonfigurationDataTable()
        MyBase.Tables.Add(Me.tableAntriebskonfiguration)
        Me.tableMaschinenarten = New MaschinenartenDataTable()
        MyBase.Tables.Add(Me.tableMaschinenarten)
        Me.tableProjekte = New ProjekteDataTable()
        MyBase.Tables.Add(Me.tableProjekte)
        Me.tableAchslagen = New AchslagenDataTable()
        MyBase.Tables.Add(Me.tableAchslagen)
        Me.relationMesstellen_Messwerte = New Global.System.Data.DataRelation("Messtellen_Messwerte", New Global.System.Data.DataColumn() {Me.tableMesstellen.lfdNrColumn}, New Global.System.Data.DataColumn() {Me.tableMesswerte.MessstellenIDColumn}, false)
        Me.Relations.Add(Me.relationMesstellen_Messwerte)
        Me.relationMessorte_Messtellen = New Global.System.Data.DataRelation("Messorte_Messtellen", New Global.System.Data.DataColumn() {Me.tableMessorte.lfdNrColumn}, New Global.System.Data.DataColumn() {Me.tableMesstellen.MessOrtIDColumn}, false)
        Me.Relations.Add(Me.relationMessorte_Messtellen)
        Me.relationProjekte_Messorte = New Global.System.Data.DataRelation("Projekte_Messorte", New Global.System.Data.DataColumn() {Me.tableProjekte.ProjektIDColumn}, New Global.System.Data.DataColumn() {Me.tableMessorte.ProjektNrColumn}, false)
        Me.Relations.Add(Me.relationProjekte_Messorte)
        Me.relationMaschinenarten_Messorte = New Global.System.Data.DataRelation("Maschinenarten_Messorte", New Global.System.Data.DataColumn() {Me.tableMaschinenarten.MaschinenartIDColumn}, New Global.System.Data.DataColumn() {Me.tableMessorte.MaschinenartIDColumn}, false)
        Me.Relations.Add(Me.relationMaschinenarten_Messorte)
        Me.relationAntriebsarten_Messorte = New Global.System.Data.DataRelation("Antriebsarten_Messorte", New Global.System.Data.DataColumn() {Me.tableAntriebsarten.AntriebsIDColumn}, New Global.System.Data.DataColumn() {Me.tableMessorte.AntriebsartIDColumn}, false)
        Me.Relations.Add(Me.relationAntriebsarten_Messorte)
        Me.relationAntriebskonfiguration_Messorte = New Global.System.Data.DataRelation("Antriebskonfiguration_Messorte", New Global.System.Data.DataColumn() {Me.tableAntriebskonfiguration.KonfigurationsIDColumn}, New Global.System.Data.DataColumn() {Me.tableMessorte.AntriebskonfigurationIDColumn}, false)
        Me.Relations.Add(Me.relationAntriebskonfiguration_Messorte)
        Me.relationMessmodi_Messtellen = New Global.System.Data.DataRelation("Messmodi_Messtellen", New Global.System.Data.DataColumn() {Me.tableMessmodi.ModusColumn}, New Global.System.Data.DataColumn() {Me.tableMesstellen.MessmodusColumn}, false)
        Me.Relations.Add(Me.relationMessmodi_Messtellen)
        Me.relationAchslagen_Messtellen = New Global.System.Data.DataRelation("Achslagen_Messtellen", New Global.System.Data.DataColumn() {Me.tableAchslagen.AchslagenIDColumn}, New Global.System.Data.DataColumn() {Me.tableMesstellen.AchslageColumn}, false)
        Me.Relations.Add(Me.relationAchslagen_Messtellen)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMesstellen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeräte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMessorte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMessmodi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMesswerte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAntriebsarten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAntriebskonfiguration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaschinenarten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProjekte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAchslagen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As VM2XDataSet = New VM2XDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
