Option Strict Off
Option Explicit On

Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTTableDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTTableDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._Coffee__ColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(64670))
            Me._Blend__ColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15380))
            Me.KGsColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86242))
            Me.CountryColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15408))
            Me.EstateColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15426))
            Me.VarietyColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15442))
            Me.Harvest_DateColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86252))
            Me.CertificatesColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15482))
            Me.ProcessColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15510))
            Me.Screen_SizeColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15528))
            Me._Moisture__ColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15554))
            Me.DensityColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15578))
            Me.Broker_cup_scoreColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86280))
            Me.Roaster_cup_scoreColumnField = MyBase.Columns(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86316))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._Coffee__ColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(64670), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._Coffee__ColumnField.ExtendedProperties.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86354), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86418))
            Me._Coffee__ColumnField.ExtendedProperties.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86452), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(64670))
            MyBase.Columns.Add(Me._Coffee__ColumnField)
            Me._Blend__ColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15380), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._Blend__ColumnField.ExtendedProperties.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86354), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86504))
            Me._Blend__ColumnField.ExtendedProperties.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86452), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15380))
            MyBase.Columns.Add(Me._Blend__ColumnField)
            Me.KGsColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86242), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.KGsColumnField)
            Me.CountryColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15408), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CountryColumnField)
            Me.EstateColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15426), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EstateColumnField)
            Me.VarietyColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.VarietyColumnField)
            Me.Harvest_DateColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Harvest_DateColumnField)
            Me.CertificatesColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15482), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CertificatesColumnField)
            Me.ProcessColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15510), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ProcessColumnField)
            Me.Screen_SizeColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15528), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Screen_SizeColumnField)
            Me._Moisture__ColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15554), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._Moisture__ColumnField.ExtendedProperties.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86354), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86536))
            Me._Moisture__ColumnField.ExtendedProperties.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86452), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15554))
            MyBase.Columns.Add(Me._Moisture__ColumnField)
            Me.DensityColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15578), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DensityColumnField)
            Me.Broker_cup_scoreColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86280), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Broker_cup_scoreColumnField)
            Me.Roaster_cup_scoreColumnField = New Global.System.Data.DataColumn(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86316), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Roaster_cup_scoreColumnField)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDTTableDataRow() As DTTableDataRow
            Return CType(Me.NewRow,DTTableDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTTableDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTTableDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTTableDataRowChanged(Me, New DTTableDataRowChangeEvent(CType(e.Row,DTTableDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTTableDataRowChanging(Me, New DTTableDataRowChangeEvent(CType(e.Row,DTTableDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTTableDataRowDeleted(Me, New DTTableDataRowChangeEvent(CType(e.Row,DTTableDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTTableDataRowDeleting(Me, New DTTableDataRowChangeEvent(CType(e.Row,DTTableDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDTTableDataRow(ByVal row As DTTableDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSMain = New DSMain()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86002)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86070)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86156)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86178)
            attribute2.FixedValue = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86574)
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
    Partial Public Class DTMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableDTMain As DTMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTMain = CType(Me.Table,DTMainDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ProfileIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86618), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ProfileIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ProfileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86744), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ProfileNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ProfileTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(86874), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ProfileTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BatchSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BatchSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87004), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BatchSizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoadTemp() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.LoadTempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87130), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.LoadTempColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DumpTemp() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DumpTempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87254), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DumpTempColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ambient() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.AmbientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87378), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.AmbientColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Humidity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HumidityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87500), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HumidityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CupNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CupNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87624), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CupNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImGraph() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ImGraphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87748), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ImGraphColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImCup() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ImCupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(87870), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ImCupColumn) = value
            End Set
        End Property

    End Class
    
End Class
