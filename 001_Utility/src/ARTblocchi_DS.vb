' Keeps the rows of one table, ART_BLOCCHI, in memory with typed access, key and length checks,
' and XML or binary serialization round trips. The outer DataSet class builds the table in
' InitClass. Its InitVars rebinds the cached table field whenever the schema is rebuilt by
' deserialization, cloning, XML reading or table removal. The nested table class defines twenty
' columns with ID as primary key, and its own InitVars rebinds each cached column field by name.
' The row class reads and writes through those cached columns, so adding, renaming or removing a
' column means changing InitClass, InitVars, the row properties and the ordered value array of
' AddART_BLOCCHIRow together.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ARTblocchi_DS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ARTblocchi_DS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table held in the base Tables collection. InitClass and
    ''' InitVars reassign it. After InitVars it is Nothing if no table named ART_BLOCCHI is present,
    ''' so the ART_BLOCCHI property can return Nothing in that state.
    ''' </summary>
    Private tableART_BLOCCHI As ART_BLOCCHIDataTable
    
    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override. It starts at IncludeSchema and
    ''' InitClass sets it again. It changes only through the property setter, which Clone also uses
    ''' to carry the value over to a copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the empty typed set. InitClass runs between BeginInit and EndInit, so the table and
    ''' its columns are added as one initialization. The SchemaChanged handler is attached only
    ''' after InitClass, so adding the table does not reach it. From then on the handler keeps the
    ''' cached table field in step with later removals from Tables or Relations.
    ''' </summary>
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
    
    ''' <summary>
    ''' Deserialization constructor. The base call passes False so the base builds no schema of its
    ''' own from the default layout. The branches then split between binary data and XML data. The
    ''' binary branch only rebinds fields and returns, relying on the base constructor for the
    ''' tables. In the XML case, the schema string stored under the XmlSchema entry is parsed and
    ''' applied before GetSerializationData loads the rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Passing False binds only the cached table field and skips the table's InitVars. When
            ' the table is rebuilt through its own serialization constructor, that constructor
            ' already calls InitVars for the column fields.
            Me.InitVars(false)
            ' The handler is attached here because this branch returns early and skips the
            ' attachment at the end of the constructor. Without it, removing the table later would
            ' leave the cached field pointing at a detached table.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Both XML branches need this schema text. SerializationInfo.GetValue throws a
        ' SerializationException when the entry is absent, so data written without the schema
        ' entry cannot be restored here.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema goes into a scratch DataSet first, so the typed table
        ' class can stand in for the plain table that the schema would otherwise create. In the
        ' other mode the schema is read directly into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Only a table named ART_BLOCCHI is wrapped in the typed class. The wrapping
            ' constructor copies its name and table-level settings but no columns. The Merge below
            ' supplies the columns, and adds any other tables from the scratch set as plain
            ' tables.
            If (Not (ds.Tables("ART_BLOCCHI")) Is Nothing) Then
                MyBase.Tables.Add(New ART_BLOCCHIDataTable(ds.Tables("ART_BLOCCHI")))
            End If
            ' The set-level properties are copied before Merge so the merged content lands in a
            ' set with the same name, prefix, namespace, locale, case rule and constraint setting
            ' as the serialized one.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add fills the still
            ' column-less typed table with the scratch table's columns. If the scratch set lacks a
            ' schema element for a column, nothing adds it here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The full InitVars rebinds the table field and every column field now that Merge has
            ' created the columns. Calling it before Merge would leave the column fields Nothing,
            ' and every typed row accessor would then fail.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows. It runs after either schema branch, because the rows need the
        ' columns to exist.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the single table. It returns the cached field rather than looking up
    ''' Tables by name, so it reflects the most recent InitClass or InitVars call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ART_BLOCCHI() As ART_BLOCCHIDataTable
        Get
            Return Me.tableART_BLOCCHI
        End Get
    End Property
    
    ''' <summary>
    ''' The deserialization paths pick their branch from the incoming data through
    ''' DetermineSchemaSerializationMode, not from this property. Changing this value therefore does
    ''' not change how those methods read data.
    ''' </summary>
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
    
    ''' <summary>
    ''' Tables is shadowed only to attach the Hidden designer-serialization attribute. It returns
    ''' the base collection unchanged, so the SchemaChanged handler attached to MyBase.Tables sees
    ''' changes made through either name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same shadowing for Relations. InitClass creates no relations, so this collection stays empty
    ''' unless a schema read or Merge adds some.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the default schema inside BeginInit/EndInit. InitClass assigns a new typed table to
    ''' the cached field and adds it to Tables, and it resets the set name, namespace, constraint
    ''' setting and serialization mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies the schema into a new instance of this class. InitVars then rebinds
    ''' the copy's cached table and column fields to the tables actually present in the clone.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ARTblocchi_DS = CType(MyBase.Clone,ARTblocchi_DS)
        cln.InitVars
        ' The mode lives in this class's private field, not in the base DataSet. The copy's
        ' constructor resets it to IncludeSchema, so it is copied explicitly to preserve a value
        ' such as ExcludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps component designers from writing out the Tables collection item by
    ''' item. The typed table is created by InitClass instead, so designer code would only duplicate
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule for Relations, which InitClass leaves empty.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the set from XML when it is deserialized through the XML serialization interface. It
    ''' follows the same two branches as the deserialization constructor, but the reader supplies
    ''' the schema and data together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' IncludeSchema means the XML carries its own schema. Reset discards the current tables
        ' and relations first, so the typed table can be added again without a name clash.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch set reads both the inline schema and the rows. The rows then
            ' move into the typed table through the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("ART_BLOCCHI")) Is Nothing) Then
                MyBase.Tables.Add(New ART_BLOCCHIDataTable(ds.Tables("ART_BLOCCHI")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' This Merge brings over both the columns and the rows, since the typed table created
            ' just above has neither. Then InitVars binds the fields to the merged columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In the other mode the XML holds only data, so it is read straight into this instance
            ' against its existing schema. InitVars then rebinds the cached fields in case the
            ' read altered the table set.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this set's schema to a memory stream and parses it back into an XmlSchema object. The
    ''' schema providers below compare and register that object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound to 0 after writing. Otherwise the reader would start at the
        ' end and find no content to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for a full rebind of the table field and all column fields. Clone,
    ''' ReadXmlSerializable, the XML deserialization branch and SchemaChanged use it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name. The CType fails with InvalidCastException if a plain
    ''' DataTable of that name is present, and yields Nothing if none is, in which case the column
    ''' rebind is skipped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableART_BLOCCHI = CType(MyBase.Tables("ART_BLOCCHI"),ART_BLOCCHIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableART_BLOCCHI) Is Nothing) Then
                Me.tableART_BLOCCHI.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the identity used in XML output. DataSetName names the root element, and Namespace is
    ''' the target namespace that the schema providers register and compare. EnforceConstraints True
    ''' makes the ID primary key apply to rows in the set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ARTblocchi_DS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ARTblocchi_DS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The new table builds its twenty columns in its own constructor. Adding it to the base
        ' collection is what lets InitVars find it later by the name ART_BLOCCHI.
        Me.tableART_BLOCCHI = New ART_BLOCCHIDataTable()
        MyBase.Tables.Add(Me.tableART_BLOCCHI)
    End Sub
    
    ''' <summary>
    ''' Follows the ShouldSerialize naming pattern that component designers use for the ART_BLOCCHI
    ''' property. Returning False keeps the table from being written out as designer content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeART_BLOCCHI() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to Remove actions raised by Tables or Relations; Add and Refresh actions do
    ''' nothing here. InitVars then looks the table up again, so removing ART_BLOCCHI leaves the
    ''' cached field Nothing instead of pointing at a detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the class. It returns a complex
    ''' type that is a sequence of one any element in the set's namespace. It also makes sure the
    ''' set's full schema is present in xs, adding it only when no byte-identical schema is already
    ''' registered for that namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain its namespace and its schema. Its rows are
        ' never read.
        Dim ds As ARTblocchi_DS = New ARTblocchi_DS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The target namespace of this schema is the set's Namespace, so the Contains check below
        ' looks for schemas registered under that same namespace.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for that namespace, each one is written out and compared
        ' with this schema. On a match the method returns without adding anything. So a second
        ' call, for example from the table's provider after the set's, does not register the same
        ' schema twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Enumerates only the schemas registered under this target namespace. An unrelated
                ' namespace is never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written, so the length
                    ' comparison sees only the current candidate. Without it, later candidates
                    ' would be appended after earlier ones and never match.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The lengths are compared first as a cheap filter. A candidate written as
                    ' 1180 bytes is never scanned against a 1200-byte schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams in step while their bytes agree. Reaching the end
                        ' of s1 is taken as a match, and the complex type is returned without
                        ' adding dsSchema.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams whether the scan returned early or
                ' ran through every candidate.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no registered schema matched or none existed for the namespace. The set's
        ' schema is added, and the same complex type is returned either way.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. Handlers receive the table as sender,
    ''' plus an ART_BLOCCHIRowChangeEvent carrying the typed row and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ART_BLOCCHIRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_BLOCCHIRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ART_BLOCCHIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_BLOCCHIRow)
        
        ''' <summary>
        ''' Cached column objects, one per column created in InitClass. The Column properties and
        ''' every row accessor read through these fields, so InitVars must rebind all twenty
        ''' whenever the columns are recreated, as after a clone or deserialization.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnKEY01 As Global.System.Data.DataColumn
        
        Private columnCODMAG As Global.System.Data.DataColumn
        
        Private columnCODART As Global.System.Data.DataColumn
        
        Private columnCODICE As Global.System.Data.DataColumn
        
        Private columnPROGRESSIVO As Global.System.Data.DataColumn
        
        Private columnDESCRIZIONE As Global.System.Data.DataColumn
        
        Private columnLUN As Global.System.Data.DataColumn
        
        Private columnLAR As Global.System.Data.DataColumn
        
        Private columnALT As Global.System.Data.DataColumn
        
        Private columnFALDA As Global.System.Data.DataColumn
        
        Private columnBL As Global.System.Data.DataColumn
        
        Private columnSB As Global.System.Data.DataColumn
        
        Private columnFALDINA As Global.System.Data.DataColumn
        
        Private columnINFOR As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The columns are named "1" and "2", which cannot be VB identifiers. Their fields are
        ''' therefore column1 and column2, and their properties _1Column and _2Column. The names in
        ''' Columns stay "1" and "2", and InitVars looks those up.
        ''' </summary>
        Private column1 As Global.System.Data.DataColumn
        
        Private column2 As Global.System.Data.DataColumn
        
        Private columnDATA As Global.System.Data.DataColumn
        
        Private columnVENDUTO As Global.System.Data.DataColumn
        
        Private columnPESO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the columns go into a table already named
        ''' ART_BLOCCHI, the name the outer set's InitVars searches for. BeginInit and EndInit
        ''' bracket the column and constraint setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_BLOCCHI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read into a scratch DataSet, taking its settings but no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
        ''' table's DataSet. A table that inherited them keeps inheriting them from whichever set it
        ''' joins; for example, a table using its set's locale copies nothing and follows this set's
        ''' Locale. table.DataSet must not be Nothing; both callers take the table from ds.Tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, so two CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied whether or not it differs, since only the set-level properties
            ' above are inheritable.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied so the table presizes its row storage like the source.
            ' Columns and rows arrive later through Merge.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialization data through the base constructor. InitClass is
        ''' not run on this path, so InitVars binds the column fields by name to whatever columns
        ''' the base restored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column properties return the cached fields, which are Nothing until InitClass or
        ''' InitVars has bound them. The row accessors index values through these properties, so an
        ''' unbound field makes those accessors fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KEY01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEY01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODMAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODMAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODART
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROGRESSIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROGRESSIVO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRIZIONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIZIONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FALDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFALDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FALDINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFALDINA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINFOR
            End Get
        End Property
        
        ''' <summary>
        ''' The only typed route to the column named "1". Code using Columns("1") reaches the same
        ''' column by a string lookup on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property
        
        ''' <summary>
        ''' Counts the entries in Rows. Rows marked Deleted stay counted until AcceptChanges removes
        ''' them. Detached rows from NewART_BLOCCHIRow are not counted until they are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(0) returns the first row typed. The index runs over Rows, so
        ''' deleted rows still occupy positions, and an index of Count or more throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ART_BLOCCHIRow
            Get
                Return CType(Me.Rows(index),ART_BLOCCHIRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted. The On
        ''' overrides below raise them after the base events, and only while at least one handler is
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ART_BLOCCHIRowChanging As ART_BLOCCHIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ART_BLOCCHIRowChanged As ART_BLOCCHIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ART_BLOCCHIRowDeleting As ART_BLOCCHIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ART_BLOCCHIRowDeleted As ART_BLOCCHIRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewART_BLOCCHIRow. Rows.Add throws if the row already belongs to a
        ''' table, if its ID is DBNull, or if another row already has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddART_BLOCCHIRow(ByVal row As ART_BLOCCHIRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from one value per column and adds it in one step. ItemArray assigns by
        ''' position, so the argument order must match the column order in InitClass; for example,
        ''' the eighth value, LUN, goes to the eighth column. A string longer than its column's
        ''' MaxLength, a missing ID or a duplicate ID makes the assignment or Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddART_BLOCCHIRow( _
                    ByVal ID As String,  _
                    ByVal KEY01 As String,  _
                    ByVal CODMAG As String,  _
                    ByVal CODART As String,  _
                    ByVal CODICE As String,  _
                    ByVal PROGRESSIVO As String,  _
                    ByVal DESCRIZIONE As String,  _
                    ByVal LUN As Double,  _
                    ByVal LAR As Double,  _
                    ByVal ALT As Double,  _
                    ByVal FALDA As String,  _
                    ByVal BL As Boolean,  _
                    ByVal SB As Boolean,  _
                    ByVal FALDINA As Boolean,  _
                    ByVal INFOR As Boolean,  _
                    ByVal _1 As Boolean,  _
                    ByVal _2 As Boolean,  _
                    ByVal DATA As Date,  _
                    ByVal VENDUTO As Boolean,  _
                    ByVal PESO As Double) As ART_BLOCCHIRow
            Dim rowART_BLOCCHIRow As ART_BLOCCHIRow = CType(Me.NewRow,ART_BLOCCHIRow)
            ' Double, Boolean and Date arguments cannot carry DBNull. Passing Nothing for PESO
            ' stores 0 and for VENDUTO stores False, so rows that need null cells must be built
            ' with NewART_BLOCCHIRow and the SetXxxNull methods.
            Dim columnValuesArray() As Object = New Object() {ID, KEY01, CODMAG, CODART, CODICE, PROGRESSIVO, DESCRIZIONE, LUN, LAR, ALT, FALDA, BL, SB, FALDINA, INFOR, _1, _2, DATA, VENDUTO, PESO}
            rowART_BLOCCHIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowART_BLOCCHIRow)
            Return rowART_BLOCCHIRow
        End Function
        
        ''' <summary>
        ''' Relies on the primary key that Constraint1 sets in InitClass and returns Nothing when no
        ''' row has the ID. Matching follows the table's CaseSensitive setting, which InitClass
        ''' leaves unset, so with case-insensitive comparison "ab1" finds a row whose ID is "AB1".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As String) As ART_BLOCCHIRow
            Return CType(Me.Rows.Find(New Object() {ID}),ART_BLOCCHIRow)
        End Function
        
        ''' <summary>
        ''' The base clone builds the copy through CreateInstance, so it is already of this class.
        ''' InitVars then binds the copy's column fields to its cloned columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_BLOCCHIDataTable = CType(MyBase.Clone,ART_BLOCCHIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a table of this class with its full default schema. The base clone and the base
        ''' copy operations start from this instance, which is what keeps the cast in Clone valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_BLOCCHIDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name and caches it. A missing name leaves that field Nothing
        ''' instead of throwing, and the gap shows only when a row accessor or Column property is
        ''' used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnKEY01 = MyBase.Columns("KEY01")
            Me.columnCODMAG = MyBase.Columns("CODMAG")
            Me.columnCODART = MyBase.Columns("CODART")
            Me.columnCODICE = MyBase.Columns("CODICE")
            Me.columnPROGRESSIVO = MyBase.Columns("PROGRESSIVO")
            Me.columnDESCRIZIONE = MyBase.Columns("DESCRIZIONE")
            Me.columnLUN = MyBase.Columns("LUN")
            Me.columnLAR = MyBase.Columns("LAR")
            Me.columnALT = MyBase.Columns("ALT")
            Me.columnFALDA = MyBase.Columns("FALDA")
            Me.columnBL = MyBase.Columns("BL")
            Me.columnSB = MyBase.Columns("SB")
            Me.columnFALDINA = MyBase.Columns("FALDINA")
            Me.columnINFOR = MyBase.Columns("INFOR")
            ' The numeric column names are looked up as strings, matching the names given in
            ' InitClass.
            Me.column1 = MyBase.Columns("1")
            Me.column2 = MyBase.Columns("2")
            Me.columnDATA = MyBase.Columns("DATA")
            Me.columnVENDUTO = MyBase.Columns("VENDUTO")
            Me.columnPESO = MyBase.Columns("PESO")
        End Sub
        
        ''' <summary>
        ''' Creates twenty columns in the fixed order that AddART_BLOCCHIRow's value array depends
        ''' on: eight String, four Double, seven Boolean and one Date. Each maps to an XML element
        ''' and has no expression or default, so unset cells start as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnKEY01 = New Global.System.Data.DataColumn("KEY01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEY01)
            Me.columnCODMAG = New Global.System.Data.DataColumn("CODMAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODMAG)
            Me.columnCODART = New Global.System.Data.DataColumn("CODART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODART)
            Me.columnCODICE = New Global.System.Data.DataColumn("CODICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODICE)
            Me.columnPROGRESSIVO = New Global.System.Data.DataColumn("PROGRESSIVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGRESSIVO)
            Me.columnDESCRIZIONE = New Global.System.Data.DataColumn("DESCRIZIONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIZIONE)
            Me.columnLUN = New Global.System.Data.DataColumn("LUN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUN)
            Me.columnLAR = New Global.System.Data.DataColumn("LAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAR)
            Me.columnALT = New Global.System.Data.DataColumn("ALT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT)
            Me.columnFALDA = New Global.System.Data.DataColumn("FALDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFALDA)
            Me.columnBL = New Global.System.Data.DataColumn("BL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL)
            Me.columnSB = New Global.System.Data.DataColumn("SB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSB)
            Me.columnFALDINA = New Global.System.Data.DataColumn("FALDINA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFALDINA)
            Me.columnINFOR = New Global.System.Data.DataColumn("INFOR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINFOR)
            Me.column1 = New Global.System.Data.DataColumn("1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties travel with the column and are written into its schema,
            ' recording the identifier and user name for a column whose own name is not a valid
            ' identifier.
            Me.column1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1")
            Me.column1.ExtendedProperties.Add("Generator_UserColumnName", "1")
            MyBase.Columns.Add(Me.column1)
            Me.column2 = New Global.System.Data.DataColumn("2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.column2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2")
            Me.column2.ExtendedProperties.Add("Generator_UserColumnName", "2")
            MyBase.Columns.Add(Me.column2)
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnVENDUTO = New Global.System.Data.DataColumn("VENDUTO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDUTO)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            ' A unique constraint with isPrimaryKey True makes ID the table's primary key, which
            ' FindByID relies on. The AllowDBNull and Unique settings that follow state the same
            ' rules on the column itself.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Length limits apply only to the String columns, and a longer value is rejected when
            ' written. "ABC" cannot go into CODMAG, whose limit is 2, and a 16-character value
            ' cannot go into CODART, whose limit is 15. The Double, Boolean and Date columns keep
            ' the default of no limit.
            Me.columnID.MaxLength = 255
            Me.columnKEY01.MaxLength = 17
            Me.columnCODMAG.MaxLength = 2
            Me.columnCODART.MaxLength = 15
            Me.columnCODICE.MaxLength = 5
            Me.columnPROGRESSIVO.MaxLength = 15
            Me.columnDESCRIZIONE.MaxLength = 40
            Me.columnFALDA.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying the table's schema, with every cell DBNull. It is not in
        ''' Rows until AddART_BLOCCHIRow(row) is called, so Count and FindByID do not see it yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewART_BLOCCHIRow() As ART_BLOCCHIRow
            Return CType(Me.NewRow,ART_BLOCCHIRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this for every row it creates. That is what makes each row here an
        ''' ART_BLOCCHIRow and lets the casts in Item, FindByID and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_BLOCCHIRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table, so the row arrays the base creates are typed as
        ''' ART_BLOCCHIRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_BLOCCHIRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so plain RowChanged handlers run before the typed event. The check
        ''' on the event's hidden backing field skips building the event argument when nobody has
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_BLOCCHIRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_BLOCCHIRowChanged(Me, New ART_BLOCCHIRowChangeEvent(CType(e.Row,ART_BLOCCHIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for a change in progress. An exception thrown by a RowChanging handler or a
        ''' typed handler propagates to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_BLOCCHIRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_BLOCCHIRowChanging(Me, New ART_BLOCCHIRowChangeEvent(CType(e.Row,ART_BLOCCHIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked Deleted. Its current values are no longer readable, so a
        ''' handler calling the typed properties on e.Row gets an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_BLOCCHIRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_BLOCCHIRowDeleted(Me, New ART_BLOCCHIRowChangeEvent(CType(e.Row,ART_BLOCCHIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, while its current values can still be read
        ''' through the typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_BLOCCHIRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_BLOCCHIRowDeleting(Me, New ART_BLOCCHIRowChangeEvent(CType(e.Row,ART_BLOCCHIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
        ''' deletion remains for later change processing. The row's Delete method is the route when
        ''' the deletion must be kept as a change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveART_BLOCCHIRow(ByVal row As ART_BLOCCHIRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type used on its own. The returned complex type is a
        ''' sequence of an any element in the XML Schema namespace, allowed zero or more times and
        ''' processed laxly, followed by one required any element in the diffgram namespace. Its
        ''' fixed namespace and tableTypeName attributes identify this set's namespace and this
        ''' table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ARTblocchi_DS = New ARTblocchi_DS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MaxOccurs at Decimal.MaxValue stands for unbounded, so the schema part may repeat or
            ' be absent while the diffgram part below must appear at least once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values let a reader tie the serialized content back to this
            ' set's namespace and this table class by name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ART_BLOCCHIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema. Both providers build a new
            ' ARTblocchi_DS and write the same schema, so whichever runs second against one schema
            ' set finds the first one's copy and adds nothing.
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
    Partial Public Class ART_BLOCCHIRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, cached once at construction. Every accessor goes through it to reach
        ''' the cached column objects, so the table must have run InitClass or InitVars before rows
        ''' are read.
        ''' </summary>
        Private tableART_BLOCCHI As ART_BLOCCHIDataTable
        
        ''' <summary>
        ''' Friend, so rows come from the table's NewRowFromBuilder rather than from outside code.
        ''' The cast succeeds because that builder always belongs to an ART_BLOCCHIDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_BLOCCHI = CType(Me.Table,ART_BLOCCHIDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads without the DBNull guard the other accessors have. The column's AllowDBNull False
        ''' keeps DBNull out of rows that have been added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableART_BLOCCHI.IDColumn),String)
            End Get
            Set
                Me(Me.tableART_BLOCCHI.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pattern for every nullable accessor below. Casting DBNull fails with
        ''' InvalidCastException, which is rethrown as a StrongTypingException whose message says
        ''' the column value is DBNull, with the original as inner exception. Callers check
        ''' IsKEY01Null first to avoid it. The setter writes through the row indexer, so the
        ''' 17-character limit and the change events apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEY01() As String
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.KEY01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KEY01' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.KEY01Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes are checked against the 2-character limit, so a 3-character string throws. Reads
        ''' of an unset cell throw StrongTypingException instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODMAG() As String
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.CODMAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODMAG' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.CODMAGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 15 characters on write. IsCODARTNull separates a missing value from an empty
        ''' string, which the getter returns normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODART() As String
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.CODARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODART' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.CODARTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 5 characters: "ABCDE" is accepted and "ABCDEF" is rejected when assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.CODICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODICE' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.CODICEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String of at most 15 characters, so sorting or filtering on it compares
        ''' text: "10" orders before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROGRESSIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.PROGRESSIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROGRESSIVO' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.PROGRESSIVOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The longest text column, at 40 characters. An unset cell still throws on read, as for
        ''' the shorter columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRIZIONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.DESCRIZIONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESCRIZIONE' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.DESCRIZIONEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell throws rather than reading as 0. IsLUNNull is the test when a missing
        ''' value must be told apart from zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.LUNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LUN' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.LUNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as LUN. Any Double can be stored, since the column sets no range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.LARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAR' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.LARColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as LUN and LAR. The setter takes a Double, so a value of 0 is stored as
        ''' 0, not as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.ALTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ALT' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.ALTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 15 characters on write, like CODART and PROGRESSIVO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FALDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.FALDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FALDA' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.FALDAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell throws instead of reading as False, so an unset flag and False stay
        ''' distinct. IsBLNull separates them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.BLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BL' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.BLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean DBNull rule as BL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.SBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SB' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.SBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean DBNull rule as BL and SB.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FALDINA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.FALDINAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FALDINA' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.FALDINAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean DBNull rule as the other flags. Assigning through the setter always stores
        ''' True or False, never DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INFOR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.INFORColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'INFOR' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.INFORColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property _1 reaches the column named "1" through _1Column. Renaming either the property
        ''' or the column requires matching changes in InitClass and InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI._1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '1' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI._1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property _2 reaches the column named "2" through _2Column, with the same DBNull rule as
        ''' the other Boolean columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI._2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '2' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI._2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell throws on read. Assigning Nothing to this Date property stores the default
        ''' Date value, not DBNull, so SetDATANull is the way to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DATA' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.DATAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean DBNull rule as the other flags. The value is also fixed positionally as the
        ''' nineteenth argument of AddART_BLOCCHIRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDUTO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.VENDUTOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VENDUTO' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.VENDUTOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last column in the order of InitClass and AddART_BLOCCHIRow. A DBNull cell throws rather
        ''' than reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PESO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableART_BLOCCHI.PESOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PESO' nella tabella 'ART_BLOCCHI' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_BLOCCHI.PESOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The IsXxxNull functions test the stored current value for DBNull without casting, so
        ''' they never throw for an unset cell. Each matching SetXxxNull writes Convert.DBNull
        ''' through the indexer and raises the table's change events like any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKEY01Null() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.KEY01Column)
        End Function
        
        ''' <summary>
        ''' Clearing KEY01 this way is accepted because the column allows DBNull. No SetIDNull
        ''' exists, since ID rejects DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKEY01Null()
            Me(Me.tableART_BLOCCHI.KEY01Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After SetCODMAGNull, this returns True and the CODMAG getter throws until a new value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODMAGNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.CODMAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODMAGNull()
            Me(Me.tableART_BLOCCHI.CODMAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODARTNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.CODARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODARTNull()
            Me(Me.tableART_BLOCCHI.CODARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODICENull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.CODICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODICENull()
            Me(Me.tableART_BLOCCHI.CODICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROGRESSIVONull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.PROGRESSIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROGRESSIVONull()
            Me(Me.tableART_BLOCCHI.PROGRESSIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRIZIONENull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.DESCRIZIONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRIZIONENull()
            Me(Me.tableART_BLOCCHI.DESCRIZIONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the Double columns this is the only way to tell an unset value from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLUNNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.LUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLUNNull()
            Me(Me.tableART_BLOCCHI.LUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLARNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.LARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLARNull()
            Me(Me.tableART_BLOCCHI.LARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsALTNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.ALTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetALTNull()
            Me(Me.tableART_BLOCCHI.ALTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFALDANull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.FALDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFALDANull()
            Me(Me.tableART_BLOCCHI.FALDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the Boolean columns this is the only way to tell an unset flag from a stored False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBLNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBLNull()
            Me(Me.tableART_BLOCCHI.BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSBNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.SBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSBNull()
            Me(Me.tableART_BLOCCHI.SBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFALDINANull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.FALDINAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFALDINANull()
            Me(Me.tableART_BLOCCHI.FALDINAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINFORNull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.INFORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINFORNull()
            Me(Me.tableART_BLOCCHI.INFORColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the column named "1" through _1Column, so the string name never appears in row
        ''' code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_1Null() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI._1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_1Null()
            Me(Me.tableART_BLOCCHI._1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_2Null() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI._2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_2Null()
            Me(Me.tableART_BLOCCHI._2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DATA is the only Date column. Check it before reading, since an unset cell throws and
        ''' Nothing cannot be assigned to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATANull()
            Me(Me.tableART_BLOCCHI.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVENDUTONull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.VENDUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVENDUTONull()
            Me(Me.tableART_BLOCCHI.VENDUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableART_BLOCCHI.PESOColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull into PESO raises RowChanging and RowChanged, so typed handlers see the
        ''' clearing like any other change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPESONull()
            Me(Me.tableART_BLOCCHI.PESOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ART_BLOCCHIRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are set once in the constructor and exposed read-only, so a handler
        ''' cannot point the event at another row.
        ''' </summary>
        Private eventRow As ART_BLOCCHIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's On overrides build one of these for each typed event, casting e.Row to the
        ''' typed row before passing it in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ART_BLOCCHIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event concerns. In a Deleted event its current values can no longer be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ART_BLOCCHIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Which change occurred, taken unchanged from the base event arguments. For example,
        ''' Delete is passed to the Deleting and Deleted events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
