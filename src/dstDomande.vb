' Provides a typed in-memory data set with one table of rows, each holding an auto-numbered
' integer key, four text fields and a one-character field, with typed wrappers over DataSet,
' DataTable and DataRow. The outer set owns the table and caches a reference to it, which InitVars
' refreshes after tables are removed, after cloning and after rebuilding from serialized data. The
' table class defines the columns and key constraint and produces typed rows. It also re-raises
' each base row event as a typed event that carries a TBDomandeRowChangeEvent. Rows reach their
' values through column references cached by the table, so the table's InitClass or InitVars must
' run before any row accessor is used.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstDomande"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dstDomande
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the set's TBDomande table, which the typed members read instead of
    ''' looking the table up by name. InitVars keeps it in step with the Tables collection, and sets
    ''' it to Nothing when no table of that name exists.
    ''' </summary>
    Private tableTBDomande As TBDomandeDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so by default the schema travels with serialized data; Clone copies
    ''' the current value to the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the default schema between BeginInit and EndInit. It then subscribes SchemaChanged to
    ''' both the table and the relation collections, so that a later removal re-reads the cached
    ''' table reference.
    ''' </summary>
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
    
    ''' <summary>
    ''' Deserialization constructor. The base is told not to construct the schema itself, so the
    ''' schema is rebuilt here from the stored XmlSchema string unless the payload is binary.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' For binary payloads the tables are expected to exist once the base constructor returns,
        ' so only the cached set-level reference is read again. Passing false skips the table's
        ' own InitVars, which its deserialization constructor already runs. The handlers are
        ' attached here because the early return skips the shared tail below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first loaded into a scratch DataSet. This lets
        ' TBDomande be added here as a TBDomandeDataTable before Merge; a plain table in its place
        ' would make the cast in InitVars fail.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The copying constructor carries only the table name and settings, not columns. Merge
            ' with MissingSchemaAction.Add then brings in the columns, constraints and any other
            ' tables, which is why InitVars runs only after the merge.
            If (Not (ds.Tables("TBDomande")) Is Nothing) Then
                MyBase.Tables.Add(New TBDomandeDataTable(ds.Tables("TBDomande")))
            End If
            ' Copy the set-level settings from the scratch set, so the rebuilt set carries the
            ' serialized name, prefix, namespace, locale, case sensitivity and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Otherwise the schema string is read straight into this set, without the scratch
            ' step.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Data is loaded from the serialization info only once the schema is in place, since
        ' incoming rows need existing columns to land in.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, which is Nothing after the TBDomande table has been removed from
    ''' the set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBDomande() As TBDomandeDataTable
        Get
            Return Me.tableTBDomande
        End Get
    End Property
    
    ''' <summary>
    ''' Kept in a local field; InitClass resets it to IncludeSchema and Clone copies it explicitly.
    ''' </summary>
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
    
    ''' <summary>
    ''' Tables and Relations are shadowed only to hide them from designer serialization; both return
    ''' the base collections unchanged.
    ''' </summary>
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
    
    ''' <summary>
    ''' Repeats the default constructor's schema setup, without attaching the SchemaChanged
    ''' handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone returns a dstDomande copy of the schema, but the copy's cached table field
    ''' must be read again so it refers to the table inside the copy. The serialization mode is
    ''' copied by hand because it lives in a local field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dstDomande = CType(MyBase.Clone,dstDomande)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false here, in ShouldSerializeRelations and in ShouldSerializeTBDomande, tells
    ''' designer serialization to skip these properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the set through XML serialization. With an inline schema, Reset first empties this set
    ''' so the read replaces its content. The branch then mirrors the deserialization constructor:
    ''' it reads schema and data into a scratch set, adds the typed table and merges everything in.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TBDomande")) Is Nothing) Then
                MyBase.Tables.Add(New TBDomandeDataTable(ds.Tables("TBDomande")))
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
            ' Without an inline schema the XML is read into the existing typed schema, and
            ' InitVars re-reads the cached references afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this set's schema to memory and parses it back into an XmlSchema object. The rewind
    ''' to position 0 is needed because the writer leaves the stream at its end, where the reader
    ''' would find nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless form also refreshes the table's cached column references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the cached table by name, so a TBDomande table in the collection must be a
    ''' TBDomandeDataTable for the cast to succeed. With initTable true and the table present, the
    ''' table's column fields are refreshed too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBDomande = CType(MyBase.Tables("TBDomande"),TBDomandeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBDomande) Is Nothing) Then
                Me.tableTBDomande.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set's name, prefix, namespace, constraint enforcement and serialization mode. It
    ''' then creates the typed table with its full column set and adds it. The field is assigned
    ''' directly because InitVars is not called here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dstDomande"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstDomande.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTBDomande = New TBDomandeDataTable()
        MyBase.Tables.Add(Me.tableTBDomande)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTBDomande() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger a refresh, so after a table or relation is removed the cached field
    ''' matches the collection. Added tables are picked up only where InitVars is called.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the set's XmlSchemaProviderAttribute. It returns a complex type
    ''' whose content is a wildcard in the set's namespace. It adds the set's schema to xs unless an
    ''' identical schema is already registered for that namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dstDomande = New dstDomande()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Schemas already registered for the namespace are compared with this one by their
        ' serialized bytes. A match means the schema is present, and returning early keeps it from
        ' being added twice.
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
                    ' Only candidates of equal length are compared. Both streams are rewound, then
                    ' bytes are read in step until s1 ends or two bytes differ. For example, with
                    ' two 500-byte streams that differ at index 120, the loop stops at Position
                    ' 121, short of 500, and the next candidate is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed whether the search returns early or runs to the
                ' end.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No identical schema was found, or none existed for the namespace, so this one is added;
        ' the complex type is returned either way.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events; the table passes itself as sender.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub TBDomandeRowChangeEventHandler(ByVal sender As Object, ByVal e As TBDomandeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TBDomandeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references into Columns. InitClass assigns them when it creates the columns, and
        ''' InitVars assigns them when the table is built over an existing schema; every typed row
        ''' accessor goes through them.
        ''' </summary>
        Private columnIDDomanda As Global.System.Data.DataColumn
        
        Private columnDomanda As Global.System.Data.DataColumn
        
        Private columnRispostaA As Global.System.Data.DataColumn
        
        Private columnRispostaB As Global.System.Data.DataColumn
        
        Private columnRispostaC As Global.System.Data.DataColumn
        
        Private columnRispostaEsatta As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table TBDomande, then creates its columns and key constraint between BeginInit
        ''' and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBDomande"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name, prefix and minimum capacity. Case sensitivity, locale and namespace are
        ''' copied only where the source table differs from its own set, so matching settings keep
        ''' following whatever set this table joins. No columns are copied, and the source table
        ''' must belong to a DataSet, since that set's settings are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores the table from serialized data, then InitVars re-attaches the cached
        ''' column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDDomandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDDomanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RispostaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRispostaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RispostaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRispostaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RispostaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRispostaC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RispostaEsattaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRispostaEsatta
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts by position; the cast works because NewRowFromBuilder makes each row created by
        ''' this table a TBDomandeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBDomandeRow
            Get
                Return CType(Me.Rows(index),TBDomandeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the OnRow overrides below after the base handling, each carrying the row cast
        ''' to TBDomandeRow and the same DataRowAction.
        ''' </summary>
        Public Event TBDomandeRowChanging As TBDomandeRowChangeEventHandler
        
        Public Event TBDomandeRowChanged As TBDomandeRowChangeEventHandler
        
        Public Event TBDomandeRowDeleting As TBDomandeRowChangeEventHandler
        
        Public Event TBDomandeRowDeleted As TBDomandeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an already-built row. DataRowCollection.Add rejects a row that belongs to another
        ''' table, so the row should come from NewTBDomandeRow on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBDomandeRow(ByVal row As TBDomandeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Nothing in the first slot leaves IDDomanda to the auto-increment counter. With the
        ''' default seed 0 and step 1, the first three rows added to a new table get IDs 0, 1 and 2.
        ''' Text longer than a column's MaxLength is rejected, so RispostaEsatta takes at most one
        ''' character.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBDomandeRow(ByVal Domanda As String, ByVal RispostaA As String, ByVal RispostaB As String, ByVal RispostaC As String, ByVal RispostaEsatta As String) As TBDomandeRow
            Dim rowTBDomandeRow As TBDomandeRow = CType(Me.NewRow,TBDomandeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Domanda, RispostaA, RispostaB, RispostaC, RispostaEsatta}
            rowTBDomandeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBDomandeRow)
            Return rowTBDomandeRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, which is IDDomanda because Constraint1 is created as
        ''' the primary key. It returns Nothing when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDDomanda(ByVal IDDomanda As Integer) As TBDomandeRow
            Return CType(Me.Rows.Find(New Object() {IDDomanda}),TBDomandeRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so each item is a TBDomandeRow typed as Object, and deleted
        ''' rows that are not yet accepted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars re-reads the copy's column fields by name, so they refer to columns in the copy
        ''' rather than in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBDomandeDataTable = CType(MyBase.Clone,TBDomandeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy, so the new table is a TBDomandeDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBDomandeDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name; a column missing from Columns leaves its field Nothing,
        ''' and any row accessor that uses it then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDDomanda = MyBase.Columns("IDDomanda")
            Me.columnDomanda = MyBase.Columns("Domanda")
            Me.columnRispostaA = MyBase.Columns("RispostaA")
            Me.columnRispostaB = MyBase.Columns("RispostaB")
            Me.columnRispostaC = MyBase.Columns("RispostaC")
            Me.columnRispostaEsatta = MyBase.Columns("RispostaEsatta")
        End Sub
        
        ''' <summary>
        ''' Creates the six columns in a fixed order that AddTBDomandeRow's value array depends on:
        ''' IDDomanda, Domanda, RispostaA, RispostaB, RispostaC, then RispostaEsatta.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDDomanda = New Global.System.Data.DataColumn("IDDomanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDomanda)
            Me.columnDomanda = New Global.System.Data.DataColumn("Domanda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomanda)
            Me.columnRispostaA = New Global.System.Data.DataColumn("RispostaA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRispostaA)
            Me.columnRispostaB = New Global.System.Data.DataColumn("RispostaB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRispostaB)
            Me.columnRispostaC = New Global.System.Data.DataColumn("RispostaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRispostaC)
            Me.columnRispostaEsatta = New Global.System.Data.DataColumn("RispostaEsatta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRispostaEsatta)
            ' The constraint is flagged as the primary key, which makes IDDomanda the key that
            ' Rows.Find uses. The settings after it make IDDomanda auto-numbered and non-null, and
            ' cap the text columns at 255 characters and RispostaEsatta at 1.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDomanda}, true))
            Me.columnIDDomanda.AutoIncrement = true
            Me.columnIDDomanda.AllowDBNull = false
            Me.columnIDDomanda.Unique = true
            Me.columnDomanda.MaxLength = 255
            Me.columnRispostaA.MaxLength = 255
            Me.columnRispostaB.MaxLength = 255
            Me.columnRispostaC.MaxLength = 255
            Me.columnRispostaEsatta.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema; it joins the table only when passed to
        ''' AddTBDomandeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBDomandeRow() As TBDomandeRow
            Return CType(Me.NewRow,TBDomandeRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow and row loading produce TBDomandeRow, which every cast to TBDomandeRow in
        ''' this file relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBDomandeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBDomandeRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first and raises the untyped event, then the typed event follows
        ''' with the same row and action; the three overrides below use the same order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBDomandeRowChanged(Me, New TBDomandeRowChangeEvent(CType(e.Row,TBDomandeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBDomandeRowChanging(Me, New TBDomandeRowChangeEvent(CType(e.Row,TBDomandeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBDomandeRowDeleted(Me, New TBDomandeRowChangeEvent(CType(e.Row,TBDomandeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBDomandeRowDeleting(Me, New TBDomandeRowChangeEvent(CType(e.Row,TBDomandeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it deleted, so no
        ''' deleted-state entry is left for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBDomandeRow(ByVal row As TBDomandeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. The returned type allows any number of elements
        ''' from the XML Schema namespace, followed by one diffgram element, both processed laxly.
        ''' It also carries fixed attributes for the set's namespace and the table type name, and
        ''' registers the set's schema in xs the same way GetTypedDataSetSchema does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstDomande = New dstDomande()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means an unbounded count.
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
            attribute2.FixedValue = "TBDomandeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-for-byte check as in GetTypedDataSetSchema: an identical registered schema
            ' ends the search and prevents a second add.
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBDomandeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Taken once in the constructor; every property reaches its column through this reference.
        ''' </summary>
        Private tableTBDomande As TBDomandeDataTable
        
        ''' <summary>
        ''' Called from the table's NewRowFromBuilder; the cast succeeds because the builder belongs
        ''' to a TBDomandeDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBDomande = CType(Me.Table,TBDomandeDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no DBNull handling, since the column is auto-numbered and disallows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDDomanda() As Integer
            Get
                Return CType(Me(Me.tableTBDomande.IDDomandaColumn),Integer)
            End Get
            Set
                Me(Me.tableTBDomande.IDDomandaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading DBNull makes the cast fail, and the InvalidCastException is rethrown as a
        ''' StrongTypingException that names the column. Call IsDomandaNull first to avoid it; the
        ''' other text properties behave the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Domanda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBDomande.DomandaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Domanda' nella tabella 'TBDomande' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBDomande.DomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RispostaA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBDomande.RispostaAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RispostaA' nella tabella 'TBDomande' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBDomande.RispostaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RispostaB() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBDomande.RispostaBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RispostaB' nella tabella 'TBDomande' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBDomande.RispostaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RispostaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBDomande.RispostaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RispostaC' nella tabella 'TBDomande' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBDomande.RispostaCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RispostaEsatta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBDomande.RispostaEsattaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RispostaEsatta' nella tabella 'TBDomande' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBDomande.RispostaEsattaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is...Null and Set...Null pairs test for and store DBNull, the value the typed
        ''' getters cannot return.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDomandaNull() As Boolean
            Return Me.IsNull(Me.tableTBDomande.DomandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDomandaNull()
            Me(Me.tableTBDomande.DomandaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRispostaANull() As Boolean
            Return Me.IsNull(Me.tableTBDomande.RispostaAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRispostaANull()
            Me(Me.tableTBDomande.RispostaAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRispostaBNull() As Boolean
            Return Me.IsNull(Me.tableTBDomande.RispostaBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRispostaBNull()
            Me(Me.tableTBDomande.RispostaBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRispostaCNull() As Boolean
            Return Me.IsNull(Me.tableTBDomande.RispostaCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRispostaCNull()
            Me(Me.tableTBDomande.RispostaCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRispostaEsattaNull() As Boolean
            Return Me.IsNull(Me.tableTBDomande.RispostaEsattaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRispostaEsattaNull()
            Me(Me.tableTBDomande.RispostaEsattaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBDomandeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action captured when a typed event is raised, exposed read-only.
        ''' </summary>
        Private eventRow As TBDomandeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given, without checking either for Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBDomandeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBDomandeRow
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
