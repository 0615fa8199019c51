'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NawDataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class NawDataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableClima As ClimaDataTable
    
    Private tableMesi As MesiDataTable
    
    Private tableOre As OreDataTable
    
    Private tableTendenze As TendenzeDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Clima")) Is Nothing) Then
                MyBase.Tables.Add(New ClimaDataTable(ds.Tables("Clima")))
            End If
            If (Not (ds.Tables("Mesi")) Is Nothing) Then
                MyBase.Tables.Add(New MesiDataTable(ds.Tables("Mesi")))
            End If
            If (Not (ds.Tables("Ore")) Is Nothing) Then
                MyBase.Tables.Add(New OreDataTable(ds.Tables("Ore")))
            End If
            If (Not (ds.Tables("Tendenze")) Is Nothing) Then
                MyBase.Tables.Add(New TendenzeDataTable(ds.Tables("Tendenze")))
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
    Public ReadOnly Property Clima() As ClimaDataTable
        Get
            Return Me.tableClima
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mesi() As MesiDataTable
        Get
            Return Me.tableMesi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ore() As OreDataTable
        Get
            Return Me.tableOre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tendenze() As TendenzeDataTable
        Get
            Return Me.tableTendenze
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
        Dim cln As NawDataDataSet = CType(MyBase.Clone,NawDataDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Clima")) Is Nothing) Then
                MyBase.Tables.Add(New ClimaDataTable(ds.Tables("Clima")))
            End If
            If (Not (ds.Tables("Mesi")) Is Nothing) Then
                MyBase.Tables.Add(New MesiDataTable(ds.Tables("Mesi")))
            End If
            If (Not (ds.Tables("Ore")) Is Nothing) Then
                MyBase.Tables.Add(New OreDataTable(ds.Tables("Ore")))
            End If
            If (Not (ds.Tables("Tendenze")) Is Nothing) Then
                MyBase.Tables.Add(New TendenzeDataTable(ds.Tables("Tendenze")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableClima = CType(MyBase.Tables("Clima"),ClimaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClima) Is Nothing) Then
                Me.tableClima.InitVars
            End If
        End If
        Me.tableMesi = CType(MyBase.Tables("Mesi"),MesiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMesi) Is Nothing) Then
                Me.tableMesi.InitVars
            End If
        End If
        Me.tableOre = CType(MyBase.Tables("Ore"),OreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOre) Is Nothing) Then
                Me.tableOre.InitVars
            End If
        End If
        Me.tableTendenze = CType(MyBase.Tables("Tendenze"),TendenzeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTendenze) Is Nothing) Then
                Me.tableTendenze.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "NawDataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NawDataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClima = New ClimaDataTable
        MyBase.Tables.Add(Me.tableClima)
        Me.tableMesi = New MesiDataTable
        MyBase.Tables.Add(Me.tableMesi)
        Me.tableOre = New OreDataTable
        MyBase.Tables.Add(Me.tableOre)
        Me.tableTendenze = New TendenzeDataTable
        MyBase.Tables.Add(Me.tableTendenze)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClima() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMesi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTendenze() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As NawDataDataSet = New NawDataDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub ClimaRowChangeEventHandler(ByVal sender As Object, ByVal e As ClimaRowChangeEvent)
    
    Public Delegate Sub MesiRowChangeEventHandler(ByVal sender As Object, ByVal e As MesiRowChangeEvent)
    
    Public Delegate Sub OreRowChangeEventHandler(ByVal sender As Object, ByVal e As OreRowChangeEvent)
    
    Public Delegate Sub TendenzeRowChangeEventHandler(ByVal sender As Object, ByVal e As TendenzeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ClimaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClima As Global.System.Data.DataColumn
        
        Private columnModificatore_Temp_Min As Global.System.Data.DataColumn
        
        Private columnModificatore_Temp_Max As Global.System.Data.DataColumn
        
        Private columnAlta_pressione As Global.System.Data.DataColumn
        
        Private columnBassa_Pressione As Global.System.Data.DataColumn
        
        Private columnTemporale As Global.System.Data.DataColumn
        
        Private _columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_ As Global.System.Data.DataColumn
        
        Private columnVariabilità_3 As Global.System.Data.DataColumn
        
        Private columnVariabilità_5 As Global.System.Data.DataColumn
        
        Private columnVariabilità_7 As Global.System.Data.DataColumn
        
        Private columnVariabilità10 As Global.System.Data.DataColumn
        
        Private _columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_ As Global.System.Data.DataColumn
        
        Private columnProbabilità_Miglioramento As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clima"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Modificatore_Temp_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificatore_Temp_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Modificatore_Temp_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificatore_Temp_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alta_pressioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlta_pressione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bassa_PressioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBassa_Pressione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemporaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Variabilità_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariabilità_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Variabilità_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariabilità_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Variabilità_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariabilità_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Variabilità10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariabilità10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Probabilità_MiglioramentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProbabilità_Miglioramento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClimaRow
            Get
                Return CType(Me.Rows(index),ClimaRow)
            End Get
        End Property
        
        Public Event ClimaRowChanging As ClimaRowChangeEventHandler
        
        Public Event ClimaRowChanged As ClimaRowChangeEventHandler
        
        Public Event ClimaRowDeleting As ClimaRowChangeEventHandler
        
        Public Event ClimaRowDeleted As ClimaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClimaRow(ByVal row As ClimaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClimaRow( _
                    ByVal Clima As String,  _
                    ByVal Modificatore_Temp_Min As Double,  _
                    ByVal Modificatore_Temp_Max As Double,  _
                    ByVal Alta_pressione As Double,  _
                    ByVal Bassa_Pressione As Double,  _
                    ByVal Temporale As Double,  _
                    ByVal _Totale___Tendenza__Calcolato_Dev_essere_sempre_100_ As Double,  _
                    ByVal Variabilità_3 As Double,  _
                    ByVal Variabilità_5 As Double,  _
                    ByVal Variabilità_7 As Double,  _
                    ByVal Variabilità10 As Double,  _
                    ByVal _Totale___Variabilità__Calcolato_Dev_essere_sempre_100_ As Double,  _
                    ByVal Probabilità_Miglioramento As Integer) As ClimaRow
            Dim rowClimaRow As ClimaRow = CType(Me.NewRow,ClimaRow)
            rowClimaRow.ItemArray = New Object() {Clima, Modificatore_Temp_Min, Modificatore_Temp_Max, Alta_pressione, Bassa_Pressione, Temporale, _Totale___Tendenza__Calcolato_Dev_essere_sempre_100_, Variabilità_3, Variabilità_5, Variabilità_7, Variabilità10, _Totale___Variabilità__Calcolato_Dev_essere_sempre_100_, Probabilità_Miglioramento}
            Me.Rows.Add(rowClimaRow)
            Return rowClimaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByClima(ByVal Clima As String) As ClimaRow
            Return CType(Me.Rows.Find(New Object() {Clima}),ClimaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClimaDataTable = CType(MyBase.Clone,ClimaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClimaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClima = MyBase.Columns("Clima")
            Me.columnModificatore_Temp_Min = MyBase.Columns("Modificatore Temp Min")
            Me.columnModificatore_Temp_Max = MyBase.Columns("Modificatore Temp Max")
            Me.columnAlta_pressione = MyBase.Columns("Alta pressione")
            Me.columnBassa_Pressione = MyBase.Columns("Bassa Pressione")
            Me.columnTemporale = MyBase.Columns("Temporale")
            Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_ = MyBase.Columns("Totale % Tendenza (Calcolato Dev'essere sempre 100)")
            Me.columnVariabilità_3 = MyBase.Columns("Variabilità 3")
            Me.columnVariabilità_5 = MyBase.Columns("Variabilità 5")
            Me.columnVariabilità_7 = MyBase.Columns("Variabilità 7")
            Me.columnVariabilità10 = MyBase.Columns("Variabilità10")
            Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_ = MyBase.Columns("Totale % Variabilità (Calcolato Dev'essere sempre 100)")
            Me.columnProbabilità_Miglioramento = MyBase.Columns("Probabilità Miglioramento")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClima = New Global.System.Data.DataColumn("Clima", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClima)
            Me.columnModificatore_Temp_Min = New Global.System.Data.DataColumn("Modificatore Temp Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Modificatore_Temp_Min")
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Modificatore_Temp_MinColumn")
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnModificatore_Temp_Min")
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_UserColumnName", "Modificatore Temp Min")
            MyBase.Columns.Add(Me.columnModificatore_Temp_Min)
            Me.columnModificatore_Temp_Max = New Global.System.Data.DataColumn("Modificatore Temp Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Modificatore_Temp_Max")
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Modificatore_Temp_MaxColumn")
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnModificatore_Temp_Max")
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_UserColumnName", "Modificatore Temp Max")
            MyBase.Columns.Add(Me.columnModificatore_Temp_Max)
            Me.columnAlta_pressione = New Global.System.Data.DataColumn("Alta pressione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAlta_pressione.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Alta_pressione")
            Me.columnAlta_pressione.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Alta_pressioneColumn")
            Me.columnAlta_pressione.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAlta_pressione")
            Me.columnAlta_pressione.ExtendedProperties.Add("Generator_UserColumnName", "Alta pressione")
            MyBase.Columns.Add(Me.columnAlta_pressione)
            Me.columnBassa_Pressione = New Global.System.Data.DataColumn("Bassa Pressione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBassa_Pressione.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Bassa_Pressione")
            Me.columnBassa_Pressione.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Bassa_PressioneColumn")
            Me.columnBassa_Pressione.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnBassa_Pressione")
            Me.columnBassa_Pressione.ExtendedProperties.Add("Generator_UserColumnName", "Bassa Pressione")
            MyBase.Columns.Add(Me.columnBassa_Pressione)
            Me.columnTemporale = New Global.System.Data.DataColumn("Temporale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporale)
            Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_ = New Global.System.Data.DataColumn("Totale % Tendenza (Calcolato Dev'essere sempre 100)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Totale___Tendenza__Calcolato_Dev_essere_sempre_100_")
            Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Column")
            Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_")
            Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_UserColumnName", "Totale % Tendenza (Calcolato Dev'essere sempre 100)")
            MyBase.Columns.Add(Me._columnTotale___Tendenza__Calcolato_Dev_essere_sempre_100_)
            Me.columnVariabilità_3 = New Global.System.Data.DataColumn("Variabilità 3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnVariabilità_3.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Variabilità_3")
            Me.columnVariabilità_3.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Variabilità_3Column")
            Me.columnVariabilità_3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnVariabilità_3")
            Me.columnVariabilità_3.ExtendedProperties.Add("Generator_UserColumnName", "Variabilità 3")
            MyBase.Columns.Add(Me.columnVariabilità_3)
            Me.columnVariabilità_5 = New Global.System.Data.DataColumn("Variabilità 5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnVariabilità_5.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Variabilità_5")
            Me.columnVariabilità_5.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Variabilità_5Column")
            Me.columnVariabilità_5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnVariabilità_5")
            Me.columnVariabilità_5.ExtendedProperties.Add("Generator_UserColumnName", "Variabilità 5")
            MyBase.Columns.Add(Me.columnVariabilità_5)
            Me.columnVariabilità_7 = New Global.System.Data.DataColumn("Variabilità 7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnVariabilità_7.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Variabilità_7")
            Me.columnVariabilità_7.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Variabilità_7Column")
            Me.columnVariabilità_7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnVariabilità_7")
            Me.columnVariabilità_7.ExtendedProperties.Add("Generator_UserColumnName", "Variabilità 7")
            MyBase.Columns.Add(Me.columnVariabilità_7)
            Me.columnVariabilità10 = New Global.System.Data.DataColumn("Variabilità10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariabilità10)
            Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_ = New Global.System.Data.DataColumn("Totale % Variabilità (Calcolato Dev'essere sempre 100)", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Totale___Variabilità__Calcolato_Dev_essere_sempre_100_")
            Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Column")
            Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_")
            Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_.ExtendedProperties.Add("Generator_UserColumnName", "Totale % Variabilità (Calcolato Dev'essere sempre 100)")
            MyBase.Columns.Add(Me._columnTotale___Variabilità__Calcolato_Dev_essere_sempre_100_)
            Me.columnProbabilità_Miglioramento = New Global.System.Data.DataColumn("Probabilità Miglioramento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnProbabilità_Miglioramento.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Probabilità_Miglioramento")
            Me.columnProbabilità_Miglioramento.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Probabilità_MiglioramentoColumn")
            Me.columnProbabilità_Miglioramento.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnProbabilità_Miglioramento")
            Me.columnProbabilità_Miglioramento.ExtendedProperties.Add("Generator_UserColumnName", "Probabilità Miglioramento")
            MyBase.Columns.Add(Me.columnProbabilità_Miglioramento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClima}, true))
            Me.columnClima.AllowDBNull = false
            Me.columnClima.Unique = true
            Me.columnClima.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClimaRow() As ClimaRow
            Return CType(Me.NewRow,ClimaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClimaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClimaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClimaRowChangedEvent) Is Nothing) Then
                RaiseEvent ClimaRowChanged(Me, New ClimaRowChangeEvent(CType(e.Row,ClimaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClimaRowChangingEvent) Is Nothing) Then
                RaiseEvent ClimaRowChanging(Me, New ClimaRowChangeEvent(CType(e.Row,ClimaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClimaRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClimaRowDeleted(Me, New ClimaRowChangeEvent(CType(e.Row,ClimaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClimaRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClimaRowDeleting(Me, New ClimaRowChangeEvent(CType(e.Row,ClimaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClimaRow(ByVal row As ClimaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NawDataDataSet = New NawDataDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClimaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MesiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMese As Global.System.Data.DataColumn
        
        Private columnModificatore_Temp_Min As Global.System.Data.DataColumn
        
        Private columnModificatore_Temp_Max As Global.System.Data.DataColumn
        
        Private columnModificatore_Cond_min As Global.System.Data.DataColumn
        
        Private columnModificatore_Cond_Max As Global.System.Data.DataColumn
        
        Private _columnMoltiplicatore___Aumento_Variabilità As Global.System.Data.DataColumn
        
        Private columnCampo7 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Mesi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Modificatore_Temp_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificatore_Temp_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Modificatore_Temp_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificatore_Temp_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Modificatore_Cond_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificatore_Cond_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Modificatore_Cond_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificatore_Cond_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Moltiplicatore___Aumento_VariabilitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnMoltiplicatore___Aumento_Variabilità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Campo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampo7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MesiRow
            Get
                Return CType(Me.Rows(index),MesiRow)
            End Get
        End Property
        
        Public Event MesiRowChanging As MesiRowChangeEventHandler
        
        Public Event MesiRowChanged As MesiRowChangeEventHandler
        
        Public Event MesiRowDeleting As MesiRowChangeEventHandler
        
        Public Event MesiRowDeleted As MesiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMesiRow(ByVal row As MesiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMesiRow( _
                    ByVal Mese As String,  _
                    ByVal Modificatore_Temp_Min As Double,  _
                    ByVal Modificatore_Temp_Max As Double,  _
                    ByVal Modificatore_Cond_min As Double,  _
                    ByVal Modificatore_Cond_Max As Double,  _
                    ByVal _Moltiplicatore___Aumento_Variabilità As Double,  _
                    ByVal Campo7 As String) As MesiRow
            Dim rowMesiRow As MesiRow = CType(Me.NewRow,MesiRow)
            rowMesiRow.ItemArray = New Object() {Mese, Modificatore_Temp_Min, Modificatore_Temp_Max, Modificatore_Cond_min, Modificatore_Cond_Max, _Moltiplicatore___Aumento_Variabilità, Campo7}
            Me.Rows.Add(rowMesiRow)
            Return rowMesiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMese(ByVal Mese As String) As MesiRow
            Return CType(Me.Rows.Find(New Object() {Mese}),MesiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MesiDataTable = CType(MyBase.Clone,MesiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MesiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMese = MyBase.Columns("Mese")
            Me.columnModificatore_Temp_Min = MyBase.Columns("Modificatore Temp Min")
            Me.columnModificatore_Temp_Max = MyBase.Columns("Modificatore Temp Max")
            Me.columnModificatore_Cond_min = MyBase.Columns("Modificatore Cond min")
            Me.columnModificatore_Cond_Max = MyBase.Columns("Modificatore Cond Max")
            Me._columnMoltiplicatore___Aumento_Variabilità = MyBase.Columns("Moltiplicatore % Aumento Variabilità")
            Me.columnCampo7 = MyBase.Columns("Campo7")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMese = New Global.System.Data.DataColumn("Mese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMese)
            Me.columnModificatore_Temp_Min = New Global.System.Data.DataColumn("Modificatore Temp Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Modificatore_Temp_Min")
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Modificatore_Temp_MinColumn")
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnModificatore_Temp_Min")
            Me.columnModificatore_Temp_Min.ExtendedProperties.Add("Generator_UserColumnName", "Modificatore Temp Min")
            MyBase.Columns.Add(Me.columnModificatore_Temp_Min)
            Me.columnModificatore_Temp_Max = New Global.System.Data.DataColumn("Modificatore Temp Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Modificatore_Temp_Max")
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Modificatore_Temp_MaxColumn")
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnModificatore_Temp_Max")
            Me.columnModificatore_Temp_Max.ExtendedProperties.Add("Generator_UserColumnName", "Modificatore Temp Max")
            MyBase.Columns.Add(Me.columnModificatore_Temp_Max)
            Me.columnModificatore_Cond_min = New Global.System.Data.DataColumn("Modificatore Cond min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModificatore_Cond_min.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Modificatore_Cond_min")
            Me.columnModificatore_Cond_min.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Modificatore_Cond_minColumn")
            Me.columnModificatore_Cond_min.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnModificatore_Cond_min")
            Me.columnModificatore_Cond_min.ExtendedProperties.Add("Generator_UserColumnName", "Modificatore Cond min")
            MyBase.Columns.Add(Me.columnModificatore_Cond_min)
            Me.columnModificatore_Cond_Max = New Global.System.Data.DataColumn("Modificatore Cond Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModificatore_Cond_Max.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Modificatore_Cond_Max")
            Me.columnModificatore_Cond_Max.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Modificatore_Cond_MaxColumn")
            Me.columnModificatore_Cond_Max.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnModificatore_Cond_Max")
            Me.columnModificatore_Cond_Max.ExtendedProperties.Add("Generator_UserColumnName", "Modificatore Cond Max")
            MyBase.Columns.Add(Me.columnModificatore_Cond_Max)
            Me._columnMoltiplicatore___Aumento_Variabilità = New Global.System.Data.DataColumn("Moltiplicatore % Aumento Variabilità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMoltiplicatore___Aumento_Variabilità.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Moltiplicatore___Aumento_Variabilità")
            Me._columnMoltiplicatore___Aumento_Variabilità.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Moltiplicatore___Aumento_VariabilitàColumn")
            Me._columnMoltiplicatore___Aumento_Variabilità.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMoltiplicatore___Aumento_Variabilità")
            Me._columnMoltiplicatore___Aumento_Variabilità.ExtendedProperties.Add("Generator_UserColumnName", "Moltiplicatore % Aumento Variabilità")
            MyBase.Columns.Add(Me._columnMoltiplicatore___Aumento_Variabilità)
            Me.columnCampo7 = New Global.System.Data.DataColumn("Campo7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo7)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMese}, true))
            Me.columnMese.AllowDBNull = false
            Me.columnMese.Unique = true
            Me.columnMese.MaxLength = 255
            Me.columnCampo7.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMesiRow() As MesiRow
            Return CType(Me.NewRow,MesiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MesiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MesiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MesiRowChangedEvent) Is Nothing) Then
                RaiseEvent MesiRowChanged(Me, New MesiRowChangeEvent(CType(e.Row,MesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MesiRowChangingEvent) Is Nothing) Then
                RaiseEvent MesiRowChanging(Me, New MesiRowChangeEvent(CType(e.Row,MesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MesiRowDeletedEvent) Is Nothing) Then
                RaiseEvent MesiRowDeleted(Me, New MesiRowChangeEvent(CType(e.Row,MesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MesiRowDeletingEvent) Is Nothing) Then
                RaiseEvent MesiRowDeleting(Me, New MesiRowChangeEvent(CType(e.Row,MesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMesiRow(ByVal row As MesiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NawDataDataSet = New NawDataDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MesiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class OreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOre As Global.System.Data.DataColumn
        
        Private columnModificatore_temperature As Global.System.Data.DataColumn
        
        Private columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Modificatore_temperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificatore_temperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Differenza_massima_tra_temperatura_ambiente_e__Track_inizialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OreRow
            Get
                Return CType(Me.Rows(index),OreRow)
            End Get
        End Property
        
        Public Event OreRowChanging As OreRowChangeEventHandler
        
        Public Event OreRowChanged As OreRowChangeEventHandler
        
        Public Event OreRowDeleting As OreRowChangeEventHandler
        
        Public Event OreRowDeleted As OreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOreRow(ByVal row As OreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOreRow(ByVal Ore As Double, ByVal Modificatore_temperature As Double, ByVal Differenza_massima_tra_temperatura_ambiente_e__Track_iniziale As Double) As OreRow
            Dim rowOreRow As OreRow = CType(Me.NewRow,OreRow)
            rowOreRow.ItemArray = New Object() {Ore, Modificatore_temperature, Differenza_massima_tra_temperatura_ambiente_e__Track_iniziale}
            Me.Rows.Add(rowOreRow)
            Return rowOreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOre(ByVal Ore As Double) As OreRow
            Return CType(Me.Rows.Find(New Object() {Ore}),OreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OreDataTable = CType(MyBase.Clone,OreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OreDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOre = MyBase.Columns("Ore")
            Me.columnModificatore_temperature = MyBase.Columns("Modificatore temperature")
            Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale = MyBase.Columns("Differenza massima tra temperatura ambiente e  Track iniziale")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOre = New Global.System.Data.DataColumn("Ore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOre)
            Me.columnModificatore_temperature = New Global.System.Data.DataColumn("Modificatore temperature", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModificatore_temperature.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Modificatore_temperature")
            Me.columnModificatore_temperature.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Modificatore_temperatureColumn")
            Me.columnModificatore_temperature.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnModificatore_temperature")
            Me.columnModificatore_temperature.ExtendedProperties.Add("Generator_UserColumnName", "Modificatore temperature")
            MyBase.Columns.Add(Me.columnModificatore_temperature)
            Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale = New Global.System.Data.DataColumn("Differenza massima tra temperatura ambiente e  Track iniziale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Differenza_massima_tra_temperatura_ambiente_e__Track_iniziale")
            Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Differenza_massima_tra_temperatura_ambiente_e__Track_inizialeColumn")
            Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale")
            Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale.ExtendedProperties.Add("Generator_UserColumnName", "Differenza massima tra temperatura ambiente e  Track iniziale")
            MyBase.Columns.Add(Me.columnDifferenza_massima_tra_temperatura_ambiente_e__Track_iniziale)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOre}, true))
            Me.columnOre.AllowDBNull = false
            Me.columnOre.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOreRow() As OreRow
            Return CType(Me.NewRow,OreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OreRowChangedEvent) Is Nothing) Then
                RaiseEvent OreRowChanged(Me, New OreRowChangeEvent(CType(e.Row,OreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OreRowChangingEvent) Is Nothing) Then
                RaiseEvent OreRowChanging(Me, New OreRowChangeEvent(CType(e.Row,OreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OreRowDeletedEvent) Is Nothing) Then
                RaiseEvent OreRowDeleted(Me, New OreRowChangeEvent(CType(e.Row,OreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OreRowDeletingEvent) Is Nothing) Then
                RaiseEvent OreRowDeleting(Me, New OreRowChangeEvent(CType(e.Row,OreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOreRow(ByVal row As OreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NawDataDataSet = New NawDataDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OreDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TendenzeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCod As Global.System.Data.DataColumn
        
        Private columnTendenze As Global.System.Data.DataColumn
        
        Private columnTemperature_Da As Global.System.Data.DataColumn
        
        Private columnTemperature_A As Global.System.Data.DataColumn
        
        Private columnTemperature_Coefficiente_Variazione_massima As Global.System.Data.DataColumn
        
        Private columnCondizioni_Da As Global.System.Data.DataColumn
        
        Private columnCondizioni_A As Global.System.Data.DataColumn
        
        Private columnCondizioni_Coefficiente_Variabilità_Min As Global.System.Data.DataColumn
        
        Private columnCondizioni_Coefficiente_Variabilità_Max As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tendenze"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TendenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTendenze
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperature_DaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature_Da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperature_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperature_Coefficiente_Variazione_massimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature_Coefficiente_Variazione_massima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Condizioni_DaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondizioni_Da
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Condizioni_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondizioni_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Condizioni_Coefficiente_Variabilità_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondizioni_Coefficiente_Variabilità_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Condizioni_Coefficiente_Variabilità_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondizioni_Coefficiente_Variabilità_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TendenzeRow
            Get
                Return CType(Me.Rows(index),TendenzeRow)
            End Get
        End Property
        
        Public Event TendenzeRowChanging As TendenzeRowChangeEventHandler
        
        Public Event TendenzeRowChanged As TendenzeRowChangeEventHandler
        
        Public Event TendenzeRowDeleting As TendenzeRowChangeEventHandler
        
        Public Event TendenzeRowDeleted As TendenzeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTendenzeRow(ByVal row As TendenzeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTendenzeRow(ByVal Cod As Double, ByVal Tendenze As String, ByVal Temperature_Da As Double, ByVal Temperature_A As Double, ByVal Temperature_Coefficiente_Variazione_massima As Double, ByVal Condizioni_Da As Double, ByVal Condizioni_A As Double, ByVal Condizioni_Coefficiente_Variabilità_Min As Double, ByVal Condizioni_Coefficiente_Variabilità_Max As Double) As TendenzeRow
            Dim rowTendenzeRow As TendenzeRow = CType(Me.NewRow,TendenzeRow)
            rowTendenzeRow.ItemArray = New Object() {Cod, Tendenze, Temperature_Da, Temperature_A, Temperature_Coefficiente_Variazione_massima, Condizioni_Da, Condizioni_A, Condizioni_Coefficiente_Variabilità_Min, Condizioni_Coefficiente_Variabilità_Max}
            Me.Rows.Add(rowTendenzeRow)
            Return rowTendenzeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCod(ByVal Cod As Double) As TendenzeRow
            Return CType(Me.Rows.Find(New Object() {Cod}),TendenzeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TendenzeDataTable = CType(MyBase.Clone,TendenzeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TendenzeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCod = MyBase.Columns("Cod")
            Me.columnTendenze = MyBase.Columns("Tendenze")
            Me.columnTemperature_Da = MyBase.Columns("Temperature Da")
            Me.columnTemperature_A = MyBase.Columns("Temperature A")
            Me.columnTemperature_Coefficiente_Variazione_massima = MyBase.Columns("Temperature Coefficiente Variazione massima")
            Me.columnCondizioni_Da = MyBase.Columns("Condizioni Da")
            Me.columnCondizioni_A = MyBase.Columns("Condizioni A")
            Me.columnCondizioni_Coefficiente_Variabilità_Min = MyBase.Columns("Condizioni Coefficiente Variabilità Min")
            Me.columnCondizioni_Coefficiente_Variabilità_Max = MyBase.Columns("Condizioni Coefficiente Variabilità Max")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCod = New Global.System.Data.DataColumn("Cod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod)
            Me.columnTendenze = New Global.System.Data.DataColumn("Tendenze", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTendenze)
            Me.columnTemperature_Da = New Global.System.Data.DataColumn("Temperature Da", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTemperature_Da.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Temperature_Da")
            Me.columnTemperature_Da.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Temperature_DaColumn")
            Me.columnTemperature_Da.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTemperature_Da")
            Me.columnTemperature_Da.ExtendedProperties.Add("Generator_UserColumnName", "Temperature Da")
            MyBase.Columns.Add(Me.columnTemperature_Da)
            Me.columnTemperature_A = New Global.System.Data.DataColumn("Temperature A", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTemperature_A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Temperature_A")
            Me.columnTemperature_A.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Temperature_AColumn")
            Me.columnTemperature_A.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTemperature_A")
            Me.columnTemperature_A.ExtendedProperties.Add("Generator_UserColumnName", "Temperature A")
            MyBase.Columns.Add(Me.columnTemperature_A)
            Me.columnTemperature_Coefficiente_Variazione_massima = New Global.System.Data.DataColumn("Temperature Coefficiente Variazione massima", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTemperature_Coefficiente_Variazione_massima.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Temperature_Coefficiente_Variazione_massima")
            Me.columnTemperature_Coefficiente_Variazione_massima.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Temperature_Coefficiente_Variazione_massimaColumn")
            Me.columnTemperature_Coefficiente_Variazione_massima.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTemperature_Coefficiente_Variazione_massima")
            Me.columnTemperature_Coefficiente_Variazione_massima.ExtendedProperties.Add("Generator_UserColumnName", "Temperature Coefficiente Variazione massima")
            MyBase.Columns.Add(Me.columnTemperature_Coefficiente_Variazione_massima)
            Me.columnCondizioni_Da = New Global.System.Data.DataColumn("Condizioni Da", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCondizioni_Da.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Condizioni_Da")
            Me.columnCondizioni_Da.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Condizioni_DaColumn")
            Me.columnCondizioni_Da.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCondizioni_Da")
            Me.columnCondizioni_Da.ExtendedProperties.Add("Generator_UserColumnName", "Condizioni Da")
            MyBase.Columns.Add(Me.columnCondizioni_Da)
            Me.columnCondizioni_A = New Global.System.Data.DataColumn("Condizioni A", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCondizioni_A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Condizioni_A")
            Me.columnCondizioni_A.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Condizioni_AColumn")
            Me.columnCondizioni_A.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCondizioni_A")
            Me.columnCondizioni_A.ExtendedProperties.Add("Generator_UserColumnName", "Condizioni A")
            MyBase.Columns.Add(Me.columnCondizioni_A)
            Me.columnCondizioni_Coefficiente_Variabilità_Min = New Global.System.Data.DataColumn("Condizioni Coefficiente Variabilità Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCondizioni_Coefficiente_Variabilità_Min.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Condizioni_Coefficiente_Variabilità_Min")
            Me.columnCondizioni_Coefficiente_Variabilità_Min.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Condizioni_Coefficiente_Variabilità_MinColumn")
            Me.columnCondizioni_Coefficiente_Variabilità_Min.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCondizioni_Coefficiente_Variabilità_Min")
            Me.columnCondizioni_Coefficiente_Variabilità_Min.ExtendedProperties.Add("Generator_UserColumnName", "Condizioni Coefficiente Variabilità Min")
            MyBase.Columns.Add(Me.columnCondizioni_Coefficiente_Variabilità_Min)
            Me.columnCondizioni_Coefficiente_Variabilità_Max = New Global.System.Data.DataColumn("Condizioni Coefficiente Variabilità Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCondizioni_Coefficiente_Variabilità_Max.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Condizioni_Coefficiente_Variabilità_Max")
            Me.columnCondizioni_Coefficiente_Variabilità_Max.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Condizioni_Coefficiente_Variabilità_MaxColumn")
            Me.columnCondizioni_Coefficiente_Variabilità_Max.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCondizioni_Coefficiente_Variabilità_Max")
            Me.columnCondizioni_Coefficiente_Variabilità_Max.ExtendedProperties.Add("Generator_UserColumnName", "Condizioni Coefficiente Variabilità Max")
            MyBase.Columns.Add(Me.columnCondizioni_Coefficiente_Variabilità_Max)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod}, true))
            Me.columnCod.AllowDBNull = false
            Me.columnCod.Unique = true
            Me.columnTendenze.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTendenzeRow() As TendenzeRow
            Return CType(Me.NewRow,TendenzeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TendenzeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TendenzeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TendenzeRowChangedEvent) Is Nothing) Then
                RaiseEvent TendenzeRowChanged(Me, New TendenzeRowChangeEvent(CType(e.Row,TendenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TendenzeRowChangingEvent) Is Nothing) Then
                RaiseEvent TendenzeRowChanging(Me, New TendenzeRowChangeEvent(CType(e.Row,TendenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TendenzeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TendenzeRowDeleted(Me, New TendenzeRowChangeEvent(CType(e.Row,TendenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TendenzeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TendenzeRowDeleting(Me, New TendenzeRowChangeEvent(CType(e.Row,TendenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTendenzeRow(ByVal row As TendenzeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NawDataDataSet = New NawDataDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TendenzeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClimaRow
        Inherits Global.System.Data.DataRow
        
        Private tableClima As ClimaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClima = CType(Me.Table,ClimaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clima() As String
            Get
                Return CType(Me(Me.tableClima.ClimaColumn),String)
            End Get
            Set
                Me(Me.tableClima.ClimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificatore_Temp_Min() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Modificatore_Temp_MinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificatore Temp Min' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Modificatore_Temp_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificatore_Temp_Max() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Modificatore_Temp_MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificatore Temp Max' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Modificatore_Temp_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alta_pressione() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Alta_pressioneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alta pressione' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Alta_pressioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bassa_Pressione() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Bassa_PressioneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bassa Pressione' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Bassa_PressioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temporale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.TemporaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temporale' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.TemporaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Totale___Tendenza__Calcolato_Dev_essere_sempre_100_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima._Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale % Tendenza (Calcolato Dev'essere sempre 100)' nella t"& _ 
                            "abella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima._Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variabilità_3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Variabilità_3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Variabilità 3' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Variabilità_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variabilità_5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Variabilità_5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Variabilità 5' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Variabilità_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variabilità_7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Variabilità_7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Variabilità 7' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Variabilità_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variabilità10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima.Variabilità10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Variabilità10' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Variabilità10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Totale___Variabilità__Calcolato_Dev_essere_sempre_100_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClima._Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale % Variabilità (Calcolato Dev'essere sempre 100)' nell"& _ 
                            "a tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima._Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Probabilità_Miglioramento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClima.Probabilità_MiglioramentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Probabilità Miglioramento' nella tabella 'Clima' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClima.Probabilità_MiglioramentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatore_Temp_MinNull() As Boolean
            Return Me.IsNull(Me.tableClima.Modificatore_Temp_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatore_Temp_MinNull()
            Me(Me.tableClima.Modificatore_Temp_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatore_Temp_MaxNull() As Boolean
            Return Me.IsNull(Me.tableClima.Modificatore_Temp_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatore_Temp_MaxNull()
            Me(Me.tableClima.Modificatore_Temp_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlta_pressioneNull() As Boolean
            Return Me.IsNull(Me.tableClima.Alta_pressioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlta_pressioneNull()
            Me(Me.tableClima.Alta_pressioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBassa_PressioneNull() As Boolean
            Return Me.IsNull(Me.tableClima.Bassa_PressioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBassa_PressioneNull()
            Me(Me.tableClima.Bassa_PressioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemporaleNull() As Boolean
            Return Me.IsNull(Me.tableClima.TemporaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemporaleNull()
            Me(Me.tableClima.TemporaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Null() As Boolean
            Return Me.IsNull(Me.tableClima._Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Null()
            Me(Me.tableClima._Totale___Tendenza__Calcolato_Dev_essere_sempre_100_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabilità_3Null() As Boolean
            Return Me.IsNull(Me.tableClima.Variabilità_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabilità_3Null()
            Me(Me.tableClima.Variabilità_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabilità_5Null() As Boolean
            Return Me.IsNull(Me.tableClima.Variabilità_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabilità_5Null()
            Me(Me.tableClima.Variabilità_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabilità_7Null() As Boolean
            Return Me.IsNull(Me.tableClima.Variabilità_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabilità_7Null()
            Me(Me.tableClima.Variabilità_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabilità10Null() As Boolean
            Return Me.IsNull(Me.tableClima.Variabilità10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabilità10Null()
            Me(Me.tableClima.Variabilità10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Null() As Boolean
            Return Me.IsNull(Me.tableClima._Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Null()
            Me(Me.tableClima._Totale___Variabilità__Calcolato_Dev_essere_sempre_100_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProbabilità_MiglioramentoNull() As Boolean
            Return Me.IsNull(Me.tableClima.Probabilità_MiglioramentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProbabilità_MiglioramentoNull()
            Me(Me.tableClima.Probabilità_MiglioramentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MesiRow
        Inherits Global.System.Data.DataRow
        
        Private tableMesi As MesiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMesi = CType(Me.Table,MesiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mese() As String
            Get
                Return CType(Me(Me.tableMesi.MeseColumn),String)
            End Get
            Set
                Me(Me.tableMesi.MeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificatore_Temp_Min() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMesi.Modificatore_Temp_MinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificatore Temp Min' nella tabella 'Mesi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesi.Modificatore_Temp_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificatore_Temp_Max() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMesi.Modificatore_Temp_MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificatore Temp Max' nella tabella 'Mesi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesi.Modificatore_Temp_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificatore_Cond_min() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMesi.Modificatore_Cond_minColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificatore Cond min' nella tabella 'Mesi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesi.Modificatore_Cond_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificatore_Cond_Max() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMesi.Modificatore_Cond_MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificatore Cond Max' nella tabella 'Mesi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesi.Modificatore_Cond_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Moltiplicatore___Aumento_Variabilità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMesi._Moltiplicatore___Aumento_VariabilitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Moltiplicatore % Aumento Variabilità' nella tabella 'Mesi' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesi._Moltiplicatore___Aumento_VariabilitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Campo7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMesi.Campo7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Campo7' nella tabella 'Mesi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesi.Campo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatore_Temp_MinNull() As Boolean
            Return Me.IsNull(Me.tableMesi.Modificatore_Temp_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatore_Temp_MinNull()
            Me(Me.tableMesi.Modificatore_Temp_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatore_Temp_MaxNull() As Boolean
            Return Me.IsNull(Me.tableMesi.Modificatore_Temp_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatore_Temp_MaxNull()
            Me(Me.tableMesi.Modificatore_Temp_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatore_Cond_minNull() As Boolean
            Return Me.IsNull(Me.tableMesi.Modificatore_Cond_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatore_Cond_minNull()
            Me(Me.tableMesi.Modificatore_Cond_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatore_Cond_MaxNull() As Boolean
            Return Me.IsNull(Me.tableMesi.Modificatore_Cond_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatore_Cond_MaxNull()
            Me(Me.tableMesi.Modificatore_Cond_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Moltiplicatore___Aumento_VariabilitàNull() As Boolean
            Return Me.IsNull(Me.tableMesi._Moltiplicatore___Aumento_VariabilitàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Moltiplicatore___Aumento_VariabilitàNull()
            Me(Me.tableMesi._Moltiplicatore___Aumento_VariabilitàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCampo7Null() As Boolean
            Return Me.IsNull(Me.tableMesi.Campo7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCampo7Null()
            Me(Me.tableMesi.Campo7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OreRow
        Inherits Global.System.Data.DataRow
        
        Private tableOre As OreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOre = CType(Me.Table,OreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ore() As Double
            Get
                Return CType(Me(Me.tableOre.OreColumn),Double)
            End Get
            Set
                Me(Me.tableOre.OreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificatore_temperature() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOre.Modificatore_temperatureColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modificatore temperature' nella tabella 'Ore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOre.Modificatore_temperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Differenza_massima_tra_temperatura_ambiente_e__Track_iniziale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOre.Differenza_massima_tra_temperatura_ambiente_e__Track_inizialeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Differenza massima tra temperatura ambiente e  Track iniziale"& _ 
                            "' nella tabella 'Ore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOre.Differenza_massima_tra_temperatura_ambiente_e__Track_inizialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificatore_temperatureNull() As Boolean
            Return Me.IsNull(Me.tableOre.Modificatore_temperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificatore_temperatureNull()
            Me(Me.tableOre.Modificatore_temperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDifferenza_massima_tra_temperatura_ambiente_e__Track_inizialeNull() As Boolean
            Return Me.IsNull(Me.tableOre.Differenza_massima_tra_temperatura_ambiente_e__Track_inizialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDifferenza_massima_tra_temperatura_ambiente_e__Track_inizialeNull()
            Me(Me.tableOre.Differenza_massima_tra_temperatura_ambiente_e__Track_inizialeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TendenzeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTendenze As TendenzeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTendenze = CType(Me.Table,TendenzeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod() As Double
            Get
                Return CType(Me(Me.tableTendenze.CodColumn),Double)
            End Get
            Set
                Me(Me.tableTendenze.CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tendenze() As String
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.TendenzeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tendenze' nella tabella 'Tendenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.TendenzeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature_Da() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.Temperature_DaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperature Da' nella tabella 'Tendenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.Temperature_DaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature_A() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.Temperature_AColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperature A' nella tabella 'Tendenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.Temperature_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature_Coefficiente_Variazione_massima() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.Temperature_Coefficiente_Variazione_massimaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperature Coefficiente Variazione massima' nella tabella "& _ 
                            "'Tendenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.Temperature_Coefficiente_Variazione_massimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condizioni_Da() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.Condizioni_DaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Condizioni Da' nella tabella 'Tendenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.Condizioni_DaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condizioni_A() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.Condizioni_AColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Condizioni A' nella tabella 'Tendenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.Condizioni_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condizioni_Coefficiente_Variabilità_Min() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Condizioni Coefficiente Variabilità Min' nella tabella 'Tend"& _ 
                            "enze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condizioni_Coefficiente_Variabilità_Max() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Condizioni Coefficiente Variabilità Max' nella tabella 'Tend"& _ 
                            "enze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTendenzeNull() As Boolean
            Return Me.IsNull(Me.tableTendenze.TendenzeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTendenzeNull()
            Me(Me.tableTendenze.TendenzeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperature_DaNull() As Boolean
            Return Me.IsNull(Me.tableTendenze.Temperature_DaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperature_DaNull()
            Me(Me.tableTendenze.Temperature_DaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperature_ANull() As Boolean
            Return Me.IsNull(Me.tableTendenze.Temperature_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperature_ANull()
            Me(Me.tableTendenze.Temperature_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperature_Coefficiente_Variazione_massimaNull() As Boolean
            Return Me.IsNull(Me.tableTendenze.Temperature_Coefficiente_Variazione_massimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperature_Coefficiente_Variazione_massimaNull()
            Me(Me.tableTendenze.Temperature_Coefficiente_Variazione_massimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondizioni_DaNull() As Boolean
            Return Me.IsNull(Me.tableTendenze.Condizioni_DaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondizioni_DaNull()
            Me(Me.tableTendenze.Condizioni_DaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondizioni_ANull() As Boolean
            Return Me.IsNull(Me.tableTendenze.Condizioni_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondizioni_ANull()
            Me(Me.tableTendenze.Condizioni_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondizioni_Coefficiente_Variabilità_MinNull() As Boolean
            Return Me.IsNull(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondizioni_Coefficiente_Variabilità_MinNull()
            Me(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondizioni_Coefficiente_Variabilità_MaxNull() As Boolean
            Return Me.IsNull(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondizioni_Coefficiente_Variabilità_MaxNull()
            Me(Me.tableTendenze.Condizioni_Coefficiente_Variabilità_MaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClimaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClimaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClimaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClimaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MesiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MesiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MesiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MesiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TendenzeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TendenzeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TendenzeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TendenzeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
