Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DB2DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableaplic As aplicDataTable
    
    Private tableDjelatnici As DjelatniciDataTable
    
    Private tableFIN As FINDataTable
    
    Private tableOsnovnipodaci As OsnovnipodaciDataTable
    
    Private tablePartneri As PartneriDataTable
    
    Private tablePeriodi As PeriodiDataTable
    
    Private tablePrimljenepodloge As PrimljenepodlogeDataTable
    
    Private tableStatusifinancija As StatusifinancijaDataTable
    
    Private tableStatusiugovora As StatusiugovoraDataTable
    
    Private tableTroskovidjelatnika As TroskovidjelatnikaDataTable
    
    Private tableTroskoviprojekta As TroskoviprojektaDataTable
    
    Private tableUG As UGDataTable
    
    Private tableVrsteobjekta As VrsteobjektaDataTable
    
    Private tableVrsteprojekta As VrsteprojektaDataTable
    
    Private tableVrstetroskova As VrstetroskovaDataTable
    
    Private tabledjelatnicinaprojektu As djelatnicinaprojektuDataTable
    
    Private tabletrosdjel2 As trosdjel2DataTable
    
    Private relationOsnovnipodaci_djelatnicinaprojektu As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_trosdjel2 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("aplic")) Is Nothing) Then
                MyBase.Tables.Add(New aplicDataTable(ds.Tables("aplic")))
            End If
            If (Not (ds.Tables("Djelatnici")) Is Nothing) Then
                MyBase.Tables.Add(New DjelatniciDataTable(ds.Tables("Djelatnici")))
            End If
            If (Not (ds.Tables("FIN")) Is Nothing) Then
                MyBase.Tables.Add(New FINDataTable(ds.Tables("FIN")))
            End If
            If (Not (ds.Tables("Osnovnipodaci")) Is Nothing) Then
                MyBase.Tables.Add(New OsnovnipodaciDataTable(ds.Tables("Osnovnipodaci")))
            End If
            If (Not (ds.Tables("Partneri")) Is Nothing) Then
                MyBase.Tables.Add(New PartneriDataTable(ds.Tables("Partneri")))
            End If
            If (Not (ds.Tables("Periodi")) Is Nothing) Then
                MyBase.Tables.Add(New PeriodiDataTable(ds.Tables("Periodi")))
            End If
            If (Not (ds.Tables("Primljenepodloge")) Is Nothing) Then
                MyBase.Tables.Add(New PrimljenepodlogeDataTable(ds.Tables("Primljenepodloge")))
            End If
            If (Not (ds.Tables("Statusifinancija")) Is Nothing) Then
                MyBase.Tables.Add(New StatusifinancijaDataTable(ds.Tables("Statusifinancija")))
            End If
            If (Not (ds.Tables("Statusiugovora")) Is Nothing) Then
                MyBase.Tables.Add(New StatusiugovoraDataTable(ds.Tables("Statusiugovora")))
            End If
            If (Not (ds.Tables("Troskovidjelatnika")) Is Nothing) Then
                MyBase.Tables.Add(New TroskovidjelatnikaDataTable(ds.Tables("Troskovidjelatnika")))
            End If
            If (Not (ds.Tables("Troskoviprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New TroskoviprojektaDataTable(ds.Tables("Troskoviprojekta")))
            End If
            If (Not (ds.Tables("UG")) Is Nothing) Then
                MyBase.Tables.Add(New UGDataTable(ds.Tables("UG")))
            End If
            If (Not (ds.Tables("Vrsteobjekta")) Is Nothing) Then
                MyBase.Tables.Add(New VrsteobjektaDataTable(ds.Tables("Vrsteobjekta")))
            End If
            If (Not (ds.Tables("Vrsteprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New VrsteprojektaDataTable(ds.Tables("Vrsteprojekta")))
            End If
            If (Not (ds.Tables("Vrstetroskova")) Is Nothing) Then
                MyBase.Tables.Add(New VrstetroskovaDataTable(ds.Tables("Vrstetroskova")))
            End If
            If (Not (ds.Tables("djelatnicinaprojektu")) Is Nothing) Then
                MyBase.Tables.Add(New djelatnicinaprojektuDataTable(ds.Tables("djelatnicinaprojektu")))
            End If
            If (Not (ds.Tables("trosdjel2")) Is Nothing) Then
                MyBase.Tables.Add(New trosdjel2DataTable(ds.Tables("trosdjel2")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aplic() As aplicDataTable
        Get
            Return Me.tableaplic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Djelatnici() As DjelatniciDataTable
        Get
            Return Me.tableDjelatnici
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FIN() As FINDataTable
        Get
            Return Me.tableFIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Osnovnipodaci() As OsnovnipodaciDataTable
        Get
            Return Me.tableOsnovnipodaci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Partneri() As PartneriDataTable
        Get
            Return Me.tablePartneri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Periodi() As PeriodiDataTable
        Get
            Return Me.tablePeriodi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Primljenepodloge() As PrimljenepodlogeDataTable
        Get
            Return Me.tablePrimljenepodloge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Statusifinancija() As StatusifinancijaDataTable
        Get
            Return Me.tableStatusifinancija
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Statusiugovora() As StatusiugovoraDataTable
        Get
            Return Me.tableStatusiugovora
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Troskovidjelatnika() As TroskovidjelatnikaDataTable
        Get
            Return Me.tableTroskovidjelatnika
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Troskoviprojekta() As TroskoviprojektaDataTable
        Get
            Return Me.tableTroskoviprojekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UG() As UGDataTable
        Get
            Return Me.tableUG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vrsteobjekta() As VrsteobjektaDataTable
        Get
            Return Me.tableVrsteobjekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vrsteprojekta() As VrsteprojektaDataTable
        Get
            Return Me.tableVrsteprojekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vrstetroskova() As VrstetroskovaDataTable
        Get
            Return Me.tableVrstetroskova
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property djelatnicinaprojektu() As djelatnicinaprojektuDataTable
        Get
            Return Me.tabledjelatnicinaprojektu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trosdjel2() As trosdjel2DataTable
        Get
            Return Me.tabletrosdjel2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB2DataSet = CType(MyBase.Clone,DB2DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("aplic")) Is Nothing) Then
                MyBase.Tables.Add(New aplicDataTable(ds.Tables("aplic")))
            End If
            If (Not (ds.Tables("Djelatnici")) Is Nothing) Then
                MyBase.Tables.Add(New DjelatniciDataTable(ds.Tables("Djelatnici")))
            End If
            If (Not (ds.Tables("FIN")) Is Nothing) Then
                MyBase.Tables.Add(New FINDataTable(ds.Tables("FIN")))
            End If
            If (Not (ds.Tables("Osnovnipodaci")) Is Nothing) Then
                MyBase.Tables.Add(New OsnovnipodaciDataTable(ds.Tables("Osnovnipodaci")))
            End If
            If (Not (ds.Tables("Partneri")) Is Nothing) Then
                MyBase.Tables.Add(New PartneriDataTable(ds.Tables("Partneri")))
            End If
            If (Not (ds.Tables("Periodi")) Is Nothing) Then
                MyBase.Tables.Add(New PeriodiDataTable(ds.Tables("Periodi")))
            End If
            If (Not (ds.Tables("Primljenepodloge")) Is Nothing) Then
                MyBase.Tables.Add(New PrimljenepodlogeDataTable(ds.Tables("Primljenepodloge")))
            End If
            If (Not (ds.Tables("Statusifinancija")) Is Nothing) Then
                MyBase.Tables.Add(New StatusifinancijaDataTable(ds.Tables("Statusifinancija")))
            End If
            If (Not (ds.Tables("Statusiugovora")) Is Nothing) Then
                MyBase.Tables.Add(New StatusiugovoraDataTable(ds.Tables("Statusiugovora")))
            End If
            If (Not (ds.Tables("Troskovidjelatnika")) Is Nothing) Then
                MyBase.Tables.Add(New TroskovidjelatnikaDataTable(ds.Tables("Troskovidjelatnika")))
            End If
            If (Not (ds.Tables("Troskoviprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New TroskoviprojektaDataTable(ds.Tables("Troskoviprojekta")))
            End If
            If (Not (ds.Tables("UG")) Is Nothing) Then
                MyBase.Tables.Add(New UGDataTable(ds.Tables("UG")))
            End If
            If (Not (ds.Tables("Vrsteobjekta")) Is Nothing) Then
                MyBase.Tables.Add(New VrsteobjektaDataTable(ds.Tables("Vrsteobjekta")))
            End If
            If (Not (ds.Tables("Vrsteprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New VrsteprojektaDataTable(ds.Tables("Vrsteprojekta")))
            End If
            If (Not (ds.Tables("Vrstetroskova")) Is Nothing) Then
                MyBase.Tables.Add(New VrstetroskovaDataTable(ds.Tables("Vrstetroskova")))
            End If
            If (Not (ds.Tables("djelatnicinaprojektu")) Is Nothing) Then
                MyBase.Tables.Add(New djelatnicinaprojektuDataTable(ds.Tables("djelatnicinaprojektu")))
            End If
            If (Not (ds.Tables("trosdjel2")) Is Nothing) Then
                MyBase.Tables.Add(New trosdjel2DataTable(ds.Tables("trosdjel2")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableaplic = CType(MyBase.Tables("aplic"),aplicDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaplic) Is Nothing) Then
                Me.tableaplic.InitVars
            End If
        End If
        Me.tableDjelatnici = CType(MyBase.Tables("Djelatnici"),DjelatniciDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDjelatnici) Is Nothing) Then
                Me.tableDjelatnici.InitVars
            End If
        End If
        Me.tableFIN = CType(MyBase.Tables("FIN"),FINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFIN) Is Nothing) Then
                Me.tableFIN.InitVars
            End If
        End If
        Me.tableOsnovnipodaci = CType(MyBase.Tables("Osnovnipodaci"),OsnovnipodaciDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOsnovnipodaci) Is Nothing) Then
                Me.tableOsnovnipodaci.InitVars
            End If
        End If
        Me.tablePartneri = CType(MyBase.Tables("Partneri"),PartneriDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartneri) Is Nothing) Then
                Me.tablePartneri.InitVars
            End If
        End If
        Me.tablePeriodi = CType(MyBase.Tables("Periodi"),PeriodiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeriodi) Is Nothing) Then
                Me.tablePeriodi.InitVars
            End If
        End If
        Me.tablePrimljenepodloge = CType(MyBase.Tables("Primljenepodloge"),PrimljenepodlogeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrimljenepodloge) Is Nothing) Then
                Me.tablePrimljenepodloge.InitVars
            End If
        End If
        Me.tableStatusifinancija = CType(MyBase.Tables("Statusifinancija"),StatusifinancijaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusifinancija) Is Nothing) Then
                Me.tableStatusifinancija.InitVars
            End If
        End If
        Me.tableStatusiugovora = CType(MyBase.Tables("Statusiugovora"),StatusiugovoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusiugovora) Is Nothing) Then
                Me.tableStatusiugovora.InitVars
            End If
        End If
        Me.tableTroskovidjelatnika = CType(MyBase.Tables("Troskovidjelatnika"),TroskovidjelatnikaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTroskovidjelatnika) Is Nothing) Then
                Me.tableTroskovidjelatnika.InitVars
            End If
        End If
        Me.tableTroskoviprojekta = CType(MyBase.Tables("Troskoviprojekta"),TroskoviprojektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTroskoviprojekta) Is Nothing) Then
                Me.tableTroskoviprojekta.InitVars
            End If
        End If
        Me.tableUG = CType(MyBase.Tables("UG"),UGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUG) Is Nothing) Then
                Me.tableUG.InitVars
            End If
        End If
        Me.tableVrsteobjekta = CType(MyBase.Tables("Vrsteobjekta"),VrsteobjektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVrsteobjekta) Is Nothing) Then
                Me.tableVrsteobjekta.InitVars
            End If
        End If
        Me.tableVrsteprojekta = CType(MyBase.Tables("Vrsteprojekta"),VrsteprojektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVrsteprojekta) Is Nothing) Then
                Me.tableVrsteprojekta.InitVars
            End If
        End If
        Me.tableVrstetroskova = CType(MyBase.Tables("Vrstetroskova"),VrstetroskovaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVrstetroskova) Is Nothing) Then
                Me.tableVrstetroskova.InitVars
            End If
        End If
        Me.tabledjelatnicinaprojektu = CType(MyBase.Tables("djelatnicinaprojektu"),djelatnicinaprojektuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledjelatnicinaprojektu) Is Nothing) Then
                Me.tabledjelatnicinaprojektu.InitVars
            End If
        End If
        Me.tabletrosdjel2 = CType(MyBase.Tables("trosdjel2"),trosdjel2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrosdjel2) Is Nothing) Then
                Me.tabletrosdjel2.InitVars
            End If
        End If
        Me.relationOsnovnipodaci_djelatnicinaprojektu = Me.Relations("Osnovnipodaci_djelatnicinaprojektu")
        Me.relationOsnovnipodaci_trosdjel2 = Me.Relations("Osnovnipodaci_trosdjel2")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DB2DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB2DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaplic = New aplicDataTable()
        MyBase.Tables.Add(Me.tableaplic)
        Me.tableDjelatnici = New DjelatniciDataTable()
        MyBase.Tables.Add(Me.tableDjelatnici)
        Me.tableFIN = New FINDataTable()
        MyBase.Tables.Add(Me.tableFIN)
        Me.tableOsnovnipodaci = New OsnovnipodaciDataTable()
        MyBase.Tables.Add(Me.tableOsnovnipodaci)
        Me.tablePartneri = New PartneriDataTable()
        MyBase.Tables.Add(Me.tablePartneri)
        Me.tablePeriodi = New PeriodiDataTable()
        MyBase.Tables.Add(Me.tablePeriodi)
        Me.tablePrimljenepodloge = New PrimljenepodlogeDataTable()
        MyBase.Tables.Add(Me.tablePrimljenepodloge)
        Me.tableStatusifinancija = New StatusifinancijaDataTable()
        MyBase.Tables.Add(Me.tableStatusifinancija)
        Me.tableStatusiugovora = New StatusiugovoraDataTable()
        MyBase.Tables.Add(Me.tableStatusiugovora)
        Me.tableTroskovidjelatnika = New TroskovidjelatnikaDataTable()
        MyBase.Tables.Add(Me.tableTroskovidjelatnika)
        Me.tableTroskoviprojekta = New TroskoviprojektaDataTable()
        MyBase.Tables.Add(Me.tableTroskoviprojekta)
        Me.tableUG = New UGDataTable()
        MyBase.Tables.Add(Me.tableUG)
        Me.tableVrsteobjekta = New VrsteobjektaDataTable()
        MyBase.Tables.Add(Me.tableVrsteobjekta)
        Me.tableVrsteprojekta = New VrsteprojektaDataTable()
        MyBase.Tables.Add(Me.tableVrsteprojekta)
        Me.tableVrstetroskova = New VrstetroskovaDataTable()
        MyBase.Tables.Add(Me.tableVrstetroskova)
        Me.tabledjelatnicinaprojektu = New djelatnicinaprojektuDataTable()
        MyBase.Tables.Add(Me.tabledjelatnicinaprojektu)
        Me.tabletrosdjel2 = New trosdjel2DataTable()
        MyBase.Tables.Add(Me.tabletrosdjel2)
        Me.relationOsnovnipodaci_djelatnicinaprojektu = New Global.System.Data.DataRelation("Osnovnipodaci_djelatnicinaprojektu", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tabledjelatnicinaprojektu.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_djelatnicinaprojektu)
        Me.relationOsnovnipodaci_trosdjel2 = New Global.System.Data.DataRelation("Osnovnipodaci_trosdjel2", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletrosdjel2.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_trosdjel2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeaplic() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDjelatnici() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOsnovnipodaci() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePartneri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePeriodi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrimljenepodloge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatusifinancija() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatusiugovora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTroskovidjelatnika() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTroskoviprojekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVrsteobjekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVrsteprojekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVrstetroskova() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedjelatnicinaprojektu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetrosdjel2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
