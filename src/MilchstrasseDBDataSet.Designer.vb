Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MilchstrasseDBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class MilchstrasseDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableSternbilder As SternbilderDataTable
    
    Private tableGelogiesystem As GelogiesystemDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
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
            If (ds.Tables("Sternbilder") IsNot Nothing) Then
                MyBase.Tables.Add(New SternbilderDataTable(ds.Tables("Sternbilder")))
            End If
            If (ds.Tables("Gelogiesystem") IsNot Nothing) Then
                MyBase.Tables.Add(New GelogiesystemDataTable(ds.Tables("Gelogiesystem")))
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
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sternbilder() As SternbilderDataTable
        Get
            Return Me.tableSternbilder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gelogiesystem() As GelogiesystemDataTable
        Get
            Return Me.tableGelogiesystem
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
        Dim cln As MilchstrasseDBDataSet = CType(MyBase.Clone,MilchstrasseDBDataSet)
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
            If (ds.Tables("Sternbilder") IsNot Nothing) Then
                MyBase.Tables.Add(New SternbilderDataTable(ds.Tables("Sternbilder")))
            End If
            If (ds.Tables("Gelogiesystem") IsNot Nothing) Then
                MyBase.Tables.Add(New GelogiesystemDataTable(ds.Tables("Gelogiesystem")))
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
        Me.tableSternbilder = CType(MyBase.Tables("Sternbilder"),SternbilderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSternbilder) Is Nothing) Then
                Me.tableSternbilder.InitVars
            End If
        End If
        Me.tableGelogiesystem = CType(MyBase.Tables("Gelogiesystem"),GelogiesystemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGelogiesystem) Is Nothing) Then
                Me.tableGelogiesystem.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MilchstrasseDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MilchstrasseDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSternbilder = New SternbilderDataTable()
        MyBase.Tables.Add(Me.tableSternbilder)
        Me.tableGelogiesystem = New GelogiesystemDataTable()
        MyBase.Tables.Add(Me.tableGelogiesystem)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSternbilder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGelogiesystem() As Boolean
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
        Dim ds As MilchstrasseDBDataSet = New MilchstrasseDBDataSet()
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
                If (s1 IsNot Nothing) Then
                    s1.Close
                End If
                If (s2 IsNot Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub SternbilderRowChangeEventHandler(ByVal sender As Object, ByVal e As SternbilderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub GelogiesystemRowChangeEventHandler(ByVal sender As Object, ByVal e As GelogiesystemRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SternbilderDataTable
        Inherits Global.System.Data.TypedTableBase(Of SternbilderRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDeutsch As Global.System.Data.DataColumn
        
        Private columnLatein As Global.System.Data.DataColumn
        
        Private columnBeginn As Global.System.Data.DataColumn
        
        Private columnEnde As Global.System.Data.DataColumn
        
        Private columnTage As Global.System.Data.DataColumn
        
        Private columnSternzeichen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Sternbilder"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeutschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeutsch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LateinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SternzeichenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSternzeichen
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SternbilderRow
            Get
                Return CType(Me.Rows(index),SternbilderRow)
            End Get
        End Property
        
        Public Event SternbilderRowChanging As SternbilderRowChangeEventHandler
        
        Public Event SternbilderRowChanged As SternbilderRowChangeEventHandler
        
        Public Event SternbilderRowDeleting As SternbilderRowChangeEventHandler
        
        Public Event SternbilderRowDeleted As SternbilderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSternbilderRow(ByVal row As SternbilderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSternbilderRow(ByVal Deutsch As String, ByVal Latein As String, ByVal Beginn As String, ByVal Ende As String, ByVal Tage As Double, ByVal Sternzeichen() As Byte) As SternbilderRow
            Dim rowSternbilderRow As SternbilderRow = CType(Me.NewRow,SternbilderRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Deutsch, Latein, Beginn, Ende, Tage, Sternzeichen}
            rowSternbilderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSternbilderRow)
            Return rowSternbilderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As SternbilderRow
            Return CType(Me.Rows.Find(New Object() {ID}),SternbilderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SternbilderDataTable = CType(MyBase.Clone,SternbilderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SternbilderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDeutsch = MyBase.Columns("Deutsch")
            Me.columnLatein = MyBase.Columns("Latein")
            Me.columnBeginn = MyBase.Columns("Beginn")
            Me.columnEnde = MyBase.Columns("Ende")
            Me.columnTage = MyBase.Columns("Tage")
            Me.columnSternzeichen = MyBase.Columns("Sternzeichen")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDeutsch = New Global.System.Data.DataColumn("Deutsch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeutsch)
            Me.columnLatein = New Global.System.Data.DataColumn("Latein", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatein)
            Me.columnBeginn = New Global.System.Data.DataColumn("Beginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginn)
            Me.columnEnde = New Global.System.Data.DataColumn("Ende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnde)
            Me.columnTage = New Global.System.Data.DataColumn("Tage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTage)
            Me.columnSternzeichen = New Global.System.Data.DataColumn("Sternzeichen", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSternzeichen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDeutsch.MaxLength = 255
            Me.columnLatein.MaxLength = 255
            Me.columnBeginn.MaxLength = 255
            Me.columnEnde.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSternbilderRow() As SternbilderRow
            Return CType(Me.NewRow,SternbilderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SternbilderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SternbilderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SternbilderRowChangedEvent) Is Nothing) Then
                RaiseEvent SternbilderRowChanged(Me, New SternbilderRowChangeEvent(CType(e.Row,SternbilderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SternbilderRowChangingEvent) Is Nothing) Then
                RaiseEvent SternbilderRowChanging(Me, New SternbilderRowChangeEvent(CType(e.Row,SternbilderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SternbilderRowDeletedEvent) Is Nothing) Then
                RaiseEvent SternbilderRowDeleted(Me, New SternbilderRowChangeEvent(CType(e.Row,SternbilderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SternbilderRowDeletingEvent) Is Nothing) Then
                RaiseEvent SternbilderRowDeleting(Me, New SternbilderRowChangeEvent(CType(e.Row,SternbilderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSternbilderRow(ByVal row As SternbilderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MilchstrasseDBDataSet = New MilchstrasseDBDataSet()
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
            attribute2.FixedValue = "SternbilderDataTable"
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
                    If (s1 IsNot Nothing) Then
                        s1.Close
                    End If
                    If (s2 IsNot Nothing) Then
                        s2.Close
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GelogiesystemDataTable
        Inherits Global.System.Data.TypedTableBase(Of GelogiesystemRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnErdalter As Global.System.Data.DataColumn
        
        Private columnSystemgruppearten As Global.System.Data.DataColumn
        
        Private columnPerioden As Global.System.Data.DataColumn
        
        Private _columnPerioden_Beginn As Global.System.Data.DataColumn
        
        Private _columnPerioden_Dauer As Global.System.Data.DataColumn
        
        Private columnEpochen As Global.System.Data.DataColumn
        
        Private columnUnterAbteilungen As Global.System.Data.DataColumn
        
        Private columnTierwelt As Global.System.Data.DataColumn
        
        Private columnPflanzenwelt As Global.System.Data.DataColumn
        
        Private columnGeologie As Global.System.Data.DataColumn
        
        Private columnPlattenbewegungen As Global.System.Data.DataColumn
        
        Private columnKontinente As Global.System.Data.DataColumn
        
        Private columnBodenschätze_Deutschland As Global.System.Data.DataColumn
        
        Private columnFossilien_Deutschland As Global.System.Data.DataColumn
        
        Private columnBodenschätze_Welt As Global.System.Data.DataColumn
        
        Private columnFossilien_Welt As Global.System.Data.DataColumn
        
        Private columnBesondere_Funde As Global.System.Data.DataColumn
        
        Private columnBemerkenswertes As Global.System.Data.DataColumn
        
        Private _columnEpoche_Beginn As Global.System.Data.DataColumn
        
        Private _columnEpoche_Dauer As Global.System.Data.DataColumn
        
        Private columnUnterepoche As Global.System.Data.DataColumn
        
        Private _columnUnterepoche_Beginn As Global.System.Data.DataColumn
        
        Private _columnUnterepoche_Dauer As Global.System.Data.DataColumn
        
        Private columnBesonderheit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gelogiesystem"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErdalterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErdalter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SystemgruppeartenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemgruppearten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeriodenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerioden
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Perioden_BeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPerioden_Beginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Perioden_DauerColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPerioden_Dauer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EpochenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEpochen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnterAbteilungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnterAbteilungen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TierweltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTierwelt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PflanzenweltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPflanzenwelt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GeologieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeologie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlattenbewegungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlattenbewegungen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KontinenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontinente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bodenschätze_DeutschlandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBodenschätze_Deutschland
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fossilien_DeutschlandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFossilien_Deutschland
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bodenschätze_WeltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBodenschätze_Welt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fossilien_WeltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFossilien_Welt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Besondere_FundeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesondere_Funde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BemerkenswertesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkenswertes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Epoche_BeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnEpoche_Beginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Epoche_DauerColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnEpoche_Dauer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnterepocheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnterepoche
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Unterepoche_BeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnUnterepoche_Beginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Unterepoche_DauerColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnUnterepoche_Dauer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BesonderheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBesonderheit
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GelogiesystemRow
            Get
                Return CType(Me.Rows(index),GelogiesystemRow)
            End Get
        End Property
        
        Public Event GelogiesystemRowChanging As GelogiesystemRowChangeEventHandler
        
        Public Event GelogiesystemRowChanged As GelogiesystemRowChangeEventHandler
        
        Public Event GelogiesystemRowDeleting As GelogiesystemRowChangeEventHandler
        
        Public Event GelogiesystemRowDeleted As GelogiesystemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGelogiesystemRow(ByVal row As GelogiesystemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGelogiesystemRow( _
                    ByVal Erdalter As String,  _
                    ByVal Systemgruppearten As String,  _
                    ByVal Perioden As String,  _
                    ByVal _Perioden_Beginn As String,  _
                    ByVal _Perioden_Dauer As String,  _
                    ByVal Epochen As String,  _
                    ByVal UnterAbteilungen As String,  _
                    ByVal Tierwelt As String,  _
                    ByVal Pflanzenwelt As String,  _
                    ByVal Geologie As String,  _
                    ByVal Plattenbewegungen As String,  _
                    ByVal Kontinente As String,  _
                    ByVal Bodenschätze_Deutschland As String,  _
                    ByVal Fossilien_Deutschland As String,  _
                    ByVal Bodenschätze_Welt As String,  _
                    ByVal Fossilien_Welt As String,  _
                    ByVal Besondere_Funde As String,  _
                    ByVal Bemerkenswertes As String,  _
                    ByVal _Epoche_Beginn As String,  _
                    ByVal _Epoche_Dauer As String,  _
                    ByVal Unterepoche As String,  _
                    ByVal _Unterepoche_Beginn As String,  _
                    ByVal _Unterepoche_Dauer As String,  _
                    ByVal Besonderheit As String) As GelogiesystemRow
            Dim rowGelogiesystemRow As GelogiesystemRow = CType(Me.NewRow,GelogiesystemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Erdalter, Systemgruppearten, Perioden, _Perioden_Beginn, _Perioden_Dauer, Epochen, UnterAbteilungen, Tierwelt, Pflanzenwelt, Geologie, Plattenbewegungen, Kontinente, Bodenschätze_Deutschland, Fossilien_Deutschland, Bodenschätze_Welt, Fossilien_Welt, Besondere_Funde, Bemerkenswertes, _Epoche_Beginn, _Epoche_Dauer, Unterepoche, _Unterepoche_Beginn, _Unterepoche_Dauer, Besonderheit}
            rowGelogiesystemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGelogiesystemRow)
            Return rowGelogiesystemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As GelogiesystemRow
            Return CType(Me.Rows.Find(New Object() {ID}),GelogiesystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GelogiesystemDataTable = CType(MyBase.Clone,GelogiesystemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GelogiesystemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnErdalter = MyBase.Columns("Erdalter")
            Me.columnSystemgruppearten = MyBase.Columns("Systemgruppearten")
            Me.columnPerioden = MyBase.Columns("Perioden")
            Me._columnPerioden_Beginn = MyBase.Columns("Perioden-Beginn")
            Me._columnPerioden_Dauer = MyBase.Columns("Perioden-Dauer")
            Me.columnEpochen = MyBase.Columns("Epochen")
            Me.columnUnterAbteilungen = MyBase.Columns("UnterAbteilungen")
            Me.columnTierwelt = MyBase.Columns("Tierwelt")
            Me.columnPflanzenwelt = MyBase.Columns("Pflanzenwelt")
            Me.columnGeologie = MyBase.Columns("Geologie")
            Me.columnPlattenbewegungen = MyBase.Columns("Plattenbewegungen")
            Me.columnKontinente = MyBase.Columns("Kontinente")
            Me.columnBodenschätze_Deutschland = MyBase.Columns("Bodenschätze Deutschland")
            Me.columnFossilien_Deutschland = MyBase.Columns("Fossilien Deutschland")
            Me.columnBodenschätze_Welt = MyBase.Columns("Bodenschätze Welt")
            Me.columnFossilien_Welt = MyBase.Columns("Fossilien Welt")
            Me.columnBesondere_Funde = MyBase.Columns("Besondere Funde")
            Me.columnBemerkenswertes = MyBase.Columns("Bemerkenswertes")
            Me._columnEpoche_Beginn = MyBase.Columns("Epoche-Beginn")
            Me._columnEpoche_Dauer = MyBase.Columns("Epoche-Dauer")
            Me.columnUnterepoche = MyBase.Columns("Unterepoche")
            Me._columnUnterepoche_Beginn = MyBase.Columns("Unterepoche-Beginn")
            Me._columnUnterepoche_Dauer = MyBase.Columns("Unterepoche-Dauer")
            Me.columnBesonderheit = MyBase.Columns("Besonderheit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnErdalter = New Global.System.Data.DataColumn("Erdalter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErdalter)
            Me.columnSystemgruppearten = New Global.System.Data.DataColumn("Systemgruppearten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemgruppearten)
            Me.columnPerioden = New Global.System.Data.DataColumn("Perioden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerioden)
            Me._columnPerioden_Beginn = New Global.System.Data.DataColumn("Perioden-Beginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPerioden_Beginn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPerioden_Beginn")
            Me._columnPerioden_Beginn.ExtendedProperties.Add("Generator_UserColumnName", "Perioden-Beginn")
            MyBase.Columns.Add(Me._columnPerioden_Beginn)
            Me._columnPerioden_Dauer = New Global.System.Data.DataColumn("Perioden-Dauer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPerioden_Dauer.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPerioden_Dauer")
            Me._columnPerioden_Dauer.ExtendedProperties.Add("Generator_UserColumnName", "Perioden-Dauer")
            MyBase.Columns.Add(Me._columnPerioden_Dauer)
            Me.columnEpochen = New Global.System.Data.DataColumn("Epochen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEpochen)
            Me.columnUnterAbteilungen = New Global.System.Data.DataColumn("UnterAbteilungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnterAbteilungen)
            Me.columnTierwelt = New Global.System.Data.DataColumn("Tierwelt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTierwelt)
            Me.columnPflanzenwelt = New Global.System.Data.DataColumn("Pflanzenwelt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPflanzenwelt)
            Me.columnGeologie = New Global.System.Data.DataColumn("Geologie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeologie)
            Me.columnPlattenbewegungen = New Global.System.Data.DataColumn("Plattenbewegungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlattenbewegungen)
            Me.columnKontinente = New Global.System.Data.DataColumn("Kontinente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontinente)
            Me.columnBodenschätze_Deutschland = New Global.System.Data.DataColumn("Bodenschätze Deutschland", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBodenschätze_Deutschland)
            Me.columnFossilien_Deutschland = New Global.System.Data.DataColumn("Fossilien Deutschland", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFossilien_Deutschland)
            Me.columnBodenschätze_Welt = New Global.System.Data.DataColumn("Bodenschätze Welt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBodenschätze_Welt)
            Me.columnFossilien_Welt = New Global.System.Data.DataColumn("Fossilien Welt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFossilien_Welt)
            Me.columnBesondere_Funde = New Global.System.Data.DataColumn("Besondere Funde", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesondere_Funde)
            Me.columnBemerkenswertes = New Global.System.Data.DataColumn("Bemerkenswertes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkenswertes)
            Me._columnEpoche_Beginn = New Global.System.Data.DataColumn("Epoche-Beginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnEpoche_Beginn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnEpoche_Beginn")
            Me._columnEpoche_Beginn.ExtendedProperties.Add("Generator_UserColumnName", "Epoche-Beginn")
            MyBase.Columns.Add(Me._columnEpoche_Beginn)
            Me._columnEpoche_Dauer = New Global.System.Data.DataColumn("Epoche-Dauer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnEpoche_Dauer.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnEpoche_Dauer")
            Me._columnEpoche_Dauer.ExtendedProperties.Add("Generator_UserColumnName", "Epoche-Dauer")
            MyBase.Columns.Add(Me._columnEpoche_Dauer)
            Me.columnUnterepoche = New Global.System.Data.DataColumn("Unterepoche", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnterepoche)
            Me._columnUnterepoche_Beginn = New Global.System.Data.DataColumn("Unterepoche-Beginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnUnterepoche_Beginn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnUnterepoche_Beginn")
            Me._columnUnterepoche_Beginn.ExtendedProperties.Add("Generator_UserColumnName", "Unterepoche-Beginn")
            MyBase.Columns.Add(Me._columnUnterepoche_Beginn)
            Me._columnUnterepoche_Dauer = New Global.System.Data.DataColumn("Unterepoche-Dauer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnUnterepoche_Dauer.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnUnterepoche_Dauer")
            Me._columnUnterepoche_Dauer.ExtendedProperties.Add("Generator_UserColumnName", "Unterepoche-Dauer")
            MyBase.Columns.Add(Me._columnUnterepoche_Dauer)
            Me.columnBesonderheit = New Global.System.Data.DataColumn("Besonderheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBesonderheit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnErdalter.MaxLength = 255
            Me.columnSystemgruppearten.MaxLength = 255
            Me.columnPerioden.MaxLength = 255
            Me._columnPerioden_Beginn.MaxLength = 255
            Me._columnPerioden_Dauer.MaxLength = 255
            Me.columnEpochen.MaxLength = 255
            Me.columnUnterAbteilungen.MaxLength = 255
            Me.columnTierwelt.MaxLength = 255
            Me.columnPflanzenwelt.MaxLength = 255
            Me.columnGeologie.MaxLength = 255
            Me.columnPlattenbewegungen.MaxLength = 255
            Me.columnKontinente.MaxLength = 255
            Me.columnBodenschätze_Deutschland.MaxLength = 255
            Me.columnFossilien_Deutschland.MaxLength = 255
            Me.columnBodenschätze_Welt.MaxLength = 255
            Me.columnFossilien_Welt.MaxLength = 255
            Me.columnBesondere_Funde.MaxLength = 255
            Me.columnBemerkenswertes.MaxLength = 255
            Me._columnEpoche_Beginn.MaxLength = 30
            Me._columnEpoche_Dauer.MaxLength = 30
            Me.columnUnterepoche.MaxLength = 30
            Me._columnUnterepoche_Beginn.MaxLength = 30
            Me._columnUnterepoche_Dauer.MaxLength = 30
            Me.columnBesonderheit.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGelogiesystemRow() As GelogiesystemRow
            Return CType(Me.NewRow,GelogiesystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GelogiesystemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GelogiesystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GelogiesystemRowChangedEvent) Is Nothing) Then
                RaiseEvent GelogiesystemRowChanged(Me, New GelogiesystemRowChangeEvent(CType(e.Row,GelogiesystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GelogiesystemRowChangingEvent) Is Nothing) Then
                RaiseEvent GelogiesystemRowChanging(Me, New GelogiesystemRowChangeEvent(CType(e.Row,GelogiesystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GelogiesystemRowDeletedEvent) Is Nothing) Then
                RaiseEvent GelogiesystemRowDeleted(Me, New GelogiesystemRowChangeEvent(CType(e.Row,GelogiesystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GelogiesystemRowDeletingEvent) Is Nothing) Then
                RaiseEvent GelogiesystemRowDeleting(Me, New GelogiesystemRowChangeEvent(CType(e.Row,GelogiesystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGelogiesystemRow(ByVal row As GelogiesystemRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MilchstrasseDBDataSet = New MilchstrasseDBDataSet()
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
            attribute2.FixedValue = "GelogiesystemDataTable"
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
                    If (s1 IsNot Nothing) Then
                        s1.Close
                    End If
                    If (s2 IsNot Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SternbilderRow
        Inherits Global.System.Data.DataRow
        
        Private tableSternbilder As SternbilderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSternbilder = CType(Me.Table,SternbilderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSternbilder.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSternbilder.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deutsch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSternbilder.DeutschColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Deutsch in Tabelle Sternbilder ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSternbilder.DeutschColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latein() As String
            Get
                Try 
                    Return CType(Me(Me.tableSternbilder.LateinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Latein in Tabelle Sternbilder ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSternbilder.LateinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSternbilder.BeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beginn in Tabelle Sternbilder ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSternbilder.BeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ende() As String
            Get
                Try 
                    Return CType(Me(Me.tableSternbilder.EndeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ende in Tabelle Sternbilder ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSternbilder.EndeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSternbilder.TageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tage in Tabelle Sternbilder ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSternbilder.TageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sternzeichen() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSternbilder.SternzeichenColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sternzeichen in Tabelle Sternbilder ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSternbilder.SternzeichenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeutschNull() As Boolean
            Return Me.IsNull(Me.tableSternbilder.DeutschColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeutschNull()
            Me(Me.tableSternbilder.DeutschColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLateinNull() As Boolean
            Return Me.IsNull(Me.tableSternbilder.LateinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLateinNull()
            Me(Me.tableSternbilder.LateinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeginnNull() As Boolean
            Return Me.IsNull(Me.tableSternbilder.BeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeginnNull()
            Me(Me.tableSternbilder.BeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndeNull() As Boolean
            Return Me.IsNull(Me.tableSternbilder.EndeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndeNull()
            Me(Me.tableSternbilder.EndeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTageNull() As Boolean
            Return Me.IsNull(Me.tableSternbilder.TageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTageNull()
            Me(Me.tableSternbilder.TageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSternzeichenNull() As Boolean
            Return Me.IsNull(Me.tableSternbilder.SternzeichenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSternzeichenNull()
            Me(Me.tableSternbilder.SternzeichenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GelogiesystemRow
        Inherits Global.System.Data.DataRow
        
        Private tableGelogiesystem As GelogiesystemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGelogiesystem = CType(Me.Table,GelogiesystemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableGelogiesystem.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableGelogiesystem.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Erdalter() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.ErdalterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erdalter in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.ErdalterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Systemgruppearten() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.SystemgruppeartenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Systemgruppearten in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.SystemgruppeartenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Perioden() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.PeriodenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Perioden in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.PeriodenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Perioden_Beginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem._Perioden_BeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Perioden-Beginn in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem._Perioden_BeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Perioden_Dauer() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem._Perioden_DauerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Perioden-Dauer in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem._Perioden_DauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Epochen() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.EpochenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Epochen in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.EpochenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnterAbteilungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.UnterAbteilungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte UnterAbteilungen in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.UnterAbteilungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tierwelt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.TierweltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tierwelt in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.TierweltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pflanzenwelt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.PflanzenweltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pflanzenwelt in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.PflanzenweltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Geologie() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.GeologieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geologie in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.GeologieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plattenbewegungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.PlattenbewegungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Plattenbewegungen in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.PlattenbewegungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kontinente() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.KontinenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontinente in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.KontinenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bodenschätze_Deutschland() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.Bodenschätze_DeutschlandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bodenschätze Deutschland in Tabelle Gelogiesystem ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.Bodenschätze_DeutschlandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fossilien_Deutschland() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.Fossilien_DeutschlandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fossilien Deutschland in Tabelle Gelogiesystem ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.Fossilien_DeutschlandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bodenschätze_Welt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.Bodenschätze_WeltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bodenschätze Welt in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.Bodenschätze_WeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fossilien_Welt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.Fossilien_WeltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fossilien Welt in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.Fossilien_WeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Besondere_Funde() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.Besondere_FundeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Besondere Funde in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.Besondere_FundeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkenswertes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.BemerkenswertesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkenswertes in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.BemerkenswertesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Epoche_Beginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem._Epoche_BeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Epoche-Beginn in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem._Epoche_BeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Epoche_Dauer() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem._Epoche_DauerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Epoche-Dauer in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem._Epoche_DauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unterepoche() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.UnterepocheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unterepoche in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.UnterepocheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Unterepoche_Beginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem._Unterepoche_BeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unterepoche-Beginn in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem._Unterepoche_BeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Unterepoche_Dauer() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem._Unterepoche_DauerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unterepoche-Dauer in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem._Unterepoche_DauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Besonderheit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGelogiesystem.BesonderheitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Besonderheit in Tabelle Gelogiesystem ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGelogiesystem.BesonderheitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErdalterNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.ErdalterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErdalterNull()
            Me(Me.tableGelogiesystem.ErdalterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystemgruppeartenNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.SystemgruppeartenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystemgruppeartenNull()
            Me(Me.tableGelogiesystem.SystemgruppeartenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodenNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.PeriodenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodenNull()
            Me(Me.tableGelogiesystem.PeriodenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Perioden_BeginnNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem._Perioden_BeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Perioden_BeginnNull()
            Me(Me.tableGelogiesystem._Perioden_BeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Perioden_DauerNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem._Perioden_DauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Perioden_DauerNull()
            Me(Me.tableGelogiesystem._Perioden_DauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEpochenNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.EpochenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEpochenNull()
            Me(Me.tableGelogiesystem.EpochenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnterAbteilungenNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.UnterAbteilungenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnterAbteilungenNull()
            Me(Me.tableGelogiesystem.UnterAbteilungenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTierweltNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.TierweltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTierweltNull()
            Me(Me.tableGelogiesystem.TierweltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPflanzenweltNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.PflanzenweltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPflanzenweltNull()
            Me(Me.tableGelogiesystem.PflanzenweltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeologieNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.GeologieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeologieNull()
            Me(Me.tableGelogiesystem.GeologieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlattenbewegungenNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.PlattenbewegungenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlattenbewegungenNull()
            Me(Me.tableGelogiesystem.PlattenbewegungenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKontinenteNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.KontinenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKontinenteNull()
            Me(Me.tableGelogiesystem.KontinenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBodenschätze_DeutschlandNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.Bodenschätze_DeutschlandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBodenschätze_DeutschlandNull()
            Me(Me.tableGelogiesystem.Bodenschätze_DeutschlandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFossilien_DeutschlandNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.Fossilien_DeutschlandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFossilien_DeutschlandNull()
            Me(Me.tableGelogiesystem.Fossilien_DeutschlandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBodenschätze_WeltNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.Bodenschätze_WeltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBodenschätze_WeltNull()
            Me(Me.tableGelogiesystem.Bodenschätze_WeltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFossilien_WeltNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.Fossilien_WeltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFossilien_WeltNull()
            Me(Me.tableGelogiesystem.Fossilien_WeltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesondere_FundeNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.Besondere_FundeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesondere_FundeNull()
            Me(Me.tableGelogiesystem.Besondere_FundeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkenswertesNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.BemerkenswertesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkenswertesNull()
            Me(Me.tableGelogiesystem.BemerkenswertesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Epoche_BeginnNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem._Epoche_BeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Epoche_BeginnNull()
            Me(Me.tableGelogiesystem._Epoche_BeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Epoche_DauerNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem._Epoche_DauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Epoche_DauerNull()
            Me(Me.tableGelogiesystem._Epoche_DauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnterepocheNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.UnterepocheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnterepocheNull()
            Me(Me.tableGelogiesystem.UnterepocheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Unterepoche_BeginnNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem._Unterepoche_BeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Unterepoche_BeginnNull()
            Me(Me.tableGelogiesystem._Unterepoche_BeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Unterepoche_DauerNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem._Unterepoche_DauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Unterepoche_DauerNull()
            Me(Me.tableGelogiesystem._Unterepoche_DauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBesonderheitNull() As Boolean
            Return Me.IsNull(Me.tableGelogiesystem.BesonderheitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBesonderheitNull()
            Me(Me.tableGelogiesystem.BesonderheitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SternbilderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SternbilderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SternbilderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SternbilderRow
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
    Public Class GelogiesystemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GelogiesystemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GelogiesystemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GelogiesystemRow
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
