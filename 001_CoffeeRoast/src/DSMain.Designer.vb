'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSMain"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Private tableDTMain As DTMainDataTable
    
    Private tableDTTableData As DTTableDataDataTable
    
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
            If (Not (ds.Tables("ProfileRow")) Is Nothing) Then
                MyBase.Tables.Add(New DTMainDataTable(ds.Tables("ProfileRow")))
            End If
            If (Not (ds.Tables("DTTableData")) Is Nothing) Then
                MyBase.Tables.Add(New DTTableDataDataTable(ds.Tables("DTTableData")))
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
    Public ReadOnly Property DTMain() As DTMainDataTable
        Get
            Return Me.tableDTMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTTableData() As DTTableDataDataTable
        Get
            Return Me.tableDTTableData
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
        Dim cln As DSMain = CType(MyBase.Clone,DSMain)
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
            If (Not (ds.Tables("ProfileRow")) Is Nothing) Then
                MyBase.Tables.Add(New DTMainDataTable(ds.Tables("ProfileRow")))
            End If
            If (Not (ds.Tables("DTTableData")) Is Nothing) Then
                MyBase.Tables.Add(New DTTableDataDataTable(ds.Tables("DTTableData")))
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
        Me.tableDTMain = CType(MyBase.Tables("ProfileRow"),DTMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTMain) Is Nothing) Then
                Me.tableDTMain.InitVars
            End If
        End If
        Me.tableDTTableData = CType(MyBase.Tables("DTTableData"),DTTableDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTTableData) Is Nothing) Then
                Me.tableDTTableData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSMain"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSMain.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTMain = New DTMainDataTable()
        MyBase.Tables.Add(Me.tableDTMain)
        Me.tableDTTableData = New DTTableDataDataTable()
        MyBase.Tables.Add(Me.tableDTTableData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDTMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDTTableData() As Boolean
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
        Dim ds As DSMain = New DSMain()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DTMainDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTMainRow)
        
        Private column001 As Global.System.Data.DataColumn
        
        Private column002 As Global.System.Data.DataColumn
        
        Private column003 As Global.System.Data.DataColumn
        
        Private column004 As Global.System.Data.DataColumn
        
        Private column005 As Global.System.Data.DataColumn
        
        Private column006 As Global.System.Data.DataColumn
        
        Private column007 As Global.System.Data.DataColumn
        
        Private column008 As Global.System.Data.DataColumn
        
        Private column009 As Global.System.Data.DataColumn
        
        Private column010 As Global.System.Data.DataColumn
        
        Private column011 As Global.System.Data.DataColumn
        
        Private column012 As Global.System.Data.DataColumn
        
        Private column013 As Global.System.Data.DataColumn
        
        Private column014 As Global.System.Data.DataColumn
        
        Private column015 As Global.System.Data.DataColumn
        
        Private column016 As Global.System.Data.DataColumn
        
        Private column017 As Global.System.Data.DataColumn
        
        Private column018 As Global.System.Data.DataColumn
        
        Private column019 As Global.System.Data.DataColumn
        
        Private column020 As Global.System.Data.DataColumn
        
        Private column021 As Global.System.Data.DataColumn
        
        Private column022 As Global.System.Data.DataColumn
        
        Private column023 As Global.System.Data.DataColumn
        
        Private column024 As Global.System.Data.DataColumn
        
        Private column025 As Global.System.Data.DataColumn
        
        Private column026 As Global.System.Data.DataColumn
        
        Private column027 As Global.System.Data.DataColumn
        
        Private column028 As Global.System.Data.DataColumn
        
        Private column029 As Global.System.Data.DataColumn
        
        Private column030 As Global.System.Data.DataColumn
        
        Private column031 As Global.System.Data.DataColumn
        
        Private column032 As Global.System.Data.DataColumn
        
        Private column033 As Global.System.Data.DataColumn
        
        Private column034 As Global.System.Data.DataColumn
        
        Private column035 As Global.System.Data.DataColumn
        
        Private column036 As Global.System.Data.DataColumn
        
        Private column037 As Global.System.Data.DataColumn
        
        Private column038 As Global.System.Data.DataColumn
        
        Private column039 As Global.System.Data.DataColumn
        
        Private column040 As Global.System.Data.DataColumn
        
        Private column041 As Global.System.Data.DataColumn
        
        Private column042 As Global.System.Data.DataColumn
        
        Private column043 As Global.System.Data.DataColumn
        
        Private column044 As Global.System.Data.DataColumn
        
        Private column045 As Global.System.Data.DataColumn
        
        Private column046 As Global.System.Data.DataColumn
        
        Private column047 As Global.System.Data.DataColumn
        
        Private column048 As Global.System.Data.DataColumn
        
        Private column049 As Global.System.Data.DataColumn
        
        Private column050 As Global.System.Data.DataColumn
        
        Private column051 As Global.System.Data.DataColumn
        
        Private column052 As Global.System.Data.DataColumn
        
        Private column053 As Global.System.Data.DataColumn
        
        Private column054 As Global.System.Data.DataColumn
        
        Private column055 As Global.System.Data.DataColumn
        
        Private column056 As Global.System.Data.DataColumn
        
        Private column057 As Global.System.Data.DataColumn
        
        Private column058 As Global.System.Data.DataColumn
        
        Private column059 As Global.System.Data.DataColumn
        
        Private column060 As Global.System.Data.DataColumn
        
        Private column061 As Global.System.Data.DataColumn
        
        Private column062 As Global.System.Data.DataColumn
        
        Private column063 As Global.System.Data.DataColumn
        
        Private column064 As Global.System.Data.DataColumn
        
        Private column065 As Global.System.Data.DataColumn
        
        Private column066 As Global.System.Data.DataColumn
        
        Private column067 As Global.System.Data.DataColumn
        
        Private column068 As Global.System.Data.DataColumn
        
        Private column069 As Global.System.Data.DataColumn
        
        Private column070 As Global.System.Data.DataColumn
        
        Private column071 As Global.System.Data.DataColumn
        
        Private column072 As Global.System.Data.DataColumn
        
        Private column073 As Global.System.Data.DataColumn
        
        Private column074 As Global.System.Data.DataColumn
        
        Private column075 As Global.System.Data.DataColumn
        
        Private column076 As Global.System.Data.DataColumn
        
        Private column077 As Global.System.Data.DataColumn
        
        Private column078 As Global.System.Data.DataColumn
        
        Private column079 As Global.System.Data.DataColumn
        
        Private column080 As Global.System.Data.DataColumn
        
        Private column081 As Global.System.Data.DataColumn
        
        Private column082 As Global.System.Data.DataColumn
        
        Private column083 As Global.System.Data.DataColumn
        
        Private column084 As Global.System.Data.DataColumn
        
        Private column085 As Global.System.Data.DataColumn
        
        Private column086 As Global.System.Data.DataColumn
        
        Private column087 As Global.System.Data.DataColumn
        
        Private column088 As Global.System.Data.DataColumn
        
        Private column089 As Global.System.Data.DataColumn
        
        Private column090 As Global.System.Data.DataColumn
        
        Private column091 As Global.System.Data.DataColumn
        
        Private column092 As Global.System.Data.DataColumn
        
        Private column093 As Global.System.Data.DataColumn
        
        Private column094 As Global.System.Data.DataColumn
        
        Private column095 As Global.System.Data.DataColumn
        
        Private column096 As Global.System.Data.DataColumn
        
        Private column097 As Global.System.Data.DataColumn
        
        Private column098 As Global.System.Data.DataColumn
        
        Private column099 As Global.System.Data.DataColumn
        
        Private column100 As Global.System.Data.DataColumn
        
        Private column101 As Global.System.Data.DataColumn
        
        Private column102 As Global.System.Data.DataColumn
        
        Private column103 As Global.System.Data.DataColumn
        
        Private column104 As Global.System.Data.DataColumn
        
        Private column105 As Global.System.Data.DataColumn
        
        Private column106 As Global.System.Data.DataColumn
        
        Private column107 As Global.System.Data.DataColumn
        
        Private column108 As Global.System.Data.DataColumn
        
        Private column109 As Global.System.Data.DataColumn
        
        Private column110 As Global.System.Data.DataColumn
        
        Private column111 As Global.System.Data.DataColumn
        
        Private column112 As Global.System.Data.DataColumn
        
        Private column113 As Global.System.Data.DataColumn
        
        Private column114 As Global.System.Data.DataColumn
        
        Private column115 As Global.System.Data.DataColumn
        
        Private column116 As Global.System.Data.DataColumn
        
        Private column117 As Global.System.Data.DataColumn
        
        Private column118 As Global.System.Data.DataColumn
        
        Private column119 As Global.System.Data.DataColumn
        
        Private column120 As Global.System.Data.DataColumn
        
        Private column121 As Global.System.Data.DataColumn
        
        Private column122 As Global.System.Data.DataColumn
        
        Private column123 As Global.System.Data.DataColumn
        
        Private column124 As Global.System.Data.DataColumn
        
        Private column125 As Global.System.Data.DataColumn
        
        Private column126 As Global.System.Data.DataColumn
        
        Private column127 As Global.System.Data.DataColumn
        
        Private column128 As Global.System.Data.DataColumn
        
        Private column129 As Global.System.Data.DataColumn
        
        Private column130 As Global.System.Data.DataColumn
        
        Private column131 As Global.System.Data.DataColumn
        
        Private column132 As Global.System.Data.DataColumn
        
        Private column133 As Global.System.Data.DataColumn
        
        Private column134 As Global.System.Data.DataColumn
        
        Private column135 As Global.System.Data.DataColumn
        
        Private column136 As Global.System.Data.DataColumn
        
        Private column137 As Global.System.Data.DataColumn
        
        Private column138 As Global.System.Data.DataColumn
        
        Private column139 As Global.System.Data.DataColumn
        
        Private column140 As Global.System.Data.DataColumn
        
        Private column141 As Global.System.Data.DataColumn
        
        Private column142 As Global.System.Data.DataColumn
        
        Private column143 As Global.System.Data.DataColumn
        
        Private column144 As Global.System.Data.DataColumn
        
        Private column145 As Global.System.Data.DataColumn
        
        Private column146 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProfileRow"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
