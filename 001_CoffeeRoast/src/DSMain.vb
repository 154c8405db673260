' Provides typed access to rows of a DataSet by deriving from System.Data.DataSet and wrapping one
' table's columns, reached through tableDTTableData, in named String properties. Each property on
' DTTableDataRow reads or writes one column through the DataRow indexer. On read it converts the
' value to String, and a DBNull cell raises StrongTypingException. Each column also has a pair of
' Is...Null and Set...Null methods that test for DBNull or store it, so callers are expected to
' test before they read. Two row-change delegates and their EventArgs classes pass the affected
' row and its DataRowAction to handlers, one for DTMain rows and one for DTTableData rows.
Option Strict Off
Option Explicit On

Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' A handler of this type receives the sender and a DTMainRowChangeEvent. The event argument's
    ''' Row and Action have no setters, so one handler cannot change what the next handler sees.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DTMainRowChangeEventHandler(ByVal sender As Object, ByVal e As DTMainRowChangeEvent)
    
    ''' <summary>
    ''' This delegate has the same shape as the DTMain one but is typed for DTTableDataRow, so a
    ''' handler reads its argument's Row as the typed row without casting.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DTTableDataRowChangeEventHandler(ByVal sender As Object, ByVal e As DTTableDataRowChangeEvent)
    
    Partial Public Class DTTableDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Process maps to ProcessColumn of tableDTTableData. The DebuggerNonUserCode attribute
        ''' makes the debugger step over this accessor when Just My Code is on, so set a breakpoint
        ''' inside it if you need to stop there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Process() As String
            Get
                Try 
                    ' Casting a DBNull cell to String fails with InvalidCastException, and the
                    ' catch rethrows it as StrongTypingException with the cast error kept as the
                    ' inner exception. For example, after SetProcessNull, reading Process throws
                    ' while IsProcessNull returns True, so test that first.
                    Return CType(Me(Me.tableDTTableData.ProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored through the DataRow indexer. The column's type conversion
                ' and constraints and the table's column-change events all apply, so a value the
                ' column rejects fails at this assignment.
                Me(Me.tableDTTableData.ProcessColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Screen_Size works the same way as Process: String on read, StrongTypingException when
        ''' the cell is DBNull, and IsScreen_SizeNull as the test to call first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Screen_Size() As String
            Get
                Try 
                    ' Only InvalidCastException is turned into StrongTypingException. Any other
                    ' exception from the indexer, such as one for a row no longer in the table,
                    ' passes through unchanged.
                    Return CType(Me(Me.tableDTTableData.Screen_SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here replaces whatever the cell held, including DBNull, so a later
                ' IsScreen_SizeNull returns False.
                Me(Me.tableDTTableData.Screen_SizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The square brackets only escape the identifier. Callers write row._Moisture__, and the
        ''' value lives in _Moisture__Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [_Moisture__]() As String
            Get
                Try 
                    ' Reading an unset value follows the same path as the other getters: DBNull
                    ' fails the cast and becomes StrongTypingException.
                    Return CType(Me(Me.tableDTTableData._Moisture__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTableData._Moisture__Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Density is returned as text, so comparing two rows through this property compares
        ''' strings, and "9" sorts after "10".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Density() As String
            Get
                Try 
                    ' The cast gives the stored value as text. Any parsing to a number belongs to
                    ' the caller, after IsDensityNull has returned False.
                    Return CType(Me(Me.tableDTTableData.DensityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTableData.DensityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Broker_cup_score and Roaster_cup_score are separate columns with separate null tests.
        ''' One row can hold a broker score while its roaster score is DBNull, so test each one on
        ''' its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Broker_cup_score() As String
            Get
                Try 
                    ' The getter throws only for DBNull. A text value of any content is returned
                    ' exactly as stored.
                    Return CType(Me(Me.tableDTTableData.Broker_cup_scoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTableData.Broker_cup_scoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Roaster_cup_score() As String
            Get
                Try 
                    ' The roaster score uses the same read path as the broker score, through
                    ' Roaster_cup_scoreColumn instead.
                    Return CType(Me(Me.tableDTTableData.Roaster_cup_scoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTableData.Roaster_cup_scoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The null tests never throw, unlike the getters. They pass the column object to
        ''' DataRow.IsNull, which returns True when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Coffee__Null() As Boolean
            Return Me.IsNull(Me.tableDTTableData._Coffee__Column)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same value as DBNull.Value. Storing it marks the cell empty
        ''' through the indexer, which raises the same column-change events as any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Coffee__Null()
            Me(Me.tableDTTableData._Coffee__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Blend__Null() As Boolean
            ' This tests _Blend__Column the same way, with no conversion of the stored value.
            Return Me.IsNull(Me.tableDTTableData._Blend__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Blend__Null()
            Me(Me.tableDTTableData._Blend__Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsKGsNull and SetKGsNull work on KGsColumn. After SetKGsNull, IsKGsNull returns True
        ''' until a new value is assigned through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKGsNull() As Boolean
            Return Me.IsNull(Me.tableDTTableData.KGsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKGsNull()
            Me(Me.tableDTTableData.KGsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountryNull() As Boolean
            ' The Country test looks at CountryColumn only. A stored value of any content counts
            ' as present.
            Return Me.IsNull(Me.tableDTTableData.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountryNull()
            Me(Me.tableDTTableData.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEstateNull() As Boolean
            ' Estate follows the same rule: only DBNull counts as null.
            Return Me.IsNull(Me.tableDTTableData.EstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEstateNull()
            Me(Me.tableDTTableData.EstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVarietyNull() As Boolean
            ' The Variety test reads CountryColumn's neighbour VarietyColumn through the same
            ' IsNull call, so its cost is a single column lookup.
            Return Me.IsNull(Me.tableDTTableData.VarietyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVarietyNull()
            Me(Me.tableDTTableData.VarietyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Harvest_Date is tested as a DBNull cell, not as a parsed date, so any stored non-DBNull
        ''' value counts as present whatever its content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHarvest_DateNull() As Boolean
            Return Me.IsNull(Me.tableDTTableData.Harvest_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHarvest_DateNull()
            Me(Me.tableDTTableData.Harvest_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCertificatesNull() As Boolean
            ' The Certificates null test follows the same pattern and never converts or validates
            ' the stored value.
            Return Me.IsNull(Me.tableDTTableData.CertificatesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCertificatesNull()
            Me(Me.tableDTTableData.CertificatesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProcessNull() As Boolean
            Return Me.IsNull(Me.tableDTTableData.ProcessColumn)
        End Function
        
        ''' <summary>
        ''' After SetProcessNull the Process getter throws StrongTypingException. Writing a new
        ''' value through the Process setter clears that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProcessNull()
            Me(Me.tableDTTableData.ProcessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScreen_SizeNull() As Boolean
            ' This is the test to call before reading Screen_Size, since that getter cannot return
            ' a null cell as a String.
            Return Me.IsNull(Me.tableDTTableData.Screen_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScreen_SizeNull()
            Me(Me.tableDTTableData.Screen_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Moisture__Null() As Boolean
            Return Me.IsNull(Me.tableDTTableData._Moisture__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Moisture__Null()
            ' Clearing moisture stores DBNull, and reading _Moisture__ afterwards throws until a
            ' new value is written.
            Me(Me.tableDTTableData._Moisture__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDensityNull() As Boolean
            Return Me.IsNull(Me.tableDTTableData.DensityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDensityNull()
            ' The next read of Density after this call throws StrongTypingException. Use
            ' IsDensityNull to avoid that.
            Me(Me.tableDTTableData.DensityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsBroker_cup_scoreNull guards the Broker_cup_score getter. It says nothing about the
        ''' roaster score on the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBroker_cup_scoreNull() As Boolean
            Return Me.IsNull(Me.tableDTTableData.Broker_cup_scoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBroker_cup_scoreNull()
            Me(Me.tableDTTableData.Broker_cup_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoaster_cup_scoreNull() As Boolean
            ' This guards the Roaster_cup_score getter in the same way.
            Return Me.IsNull(Me.tableDTTableData.Roaster_cup_scoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoaster_cup_scoreNull()
            ' Clearing the roaster score leaves the broker score as it was, because each setter
            ' touches only its own column.
            Me(Me.tableDTTableData.Roaster_cup_scoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DTMainRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that changed. Only the constructor sets it, and Row exposes it without a setter,
        ''' so every handler sees the same row.
        ''' </summary>
        Private eventRow As DTMainRow
        
        ''' <summary>
        ''' The kind of change, taken from System.Data.DataRowAction, for example Add, Change,
        ''' Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DTMainRow, ByVal action As Global.System.Data.DataRowAction)
            ' MyBase.New runs the EventArgs constructor before the two fields are filled.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DTMainRow
            Get
                ' This returns the stored row reference itself, so edits made through it change
                ' that row in its table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Compare this with DataRowAction members to tell, for example, an Add from a
                ' Change raised for the same row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DTTableDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This follows the same pattern as DTMainRowChangeEvent but holds a DTTableDataRow, so
        ''' handlers reach the typed properties directly.
        ''' </summary>
        Private eventRow As DTTableDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor stores the row and action exactly as passed, with no check, so Row is
        ''' Nothing if the code raising the event passes Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DTTableDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DTTableDataRow
            Get
                ' This is the same row reference given to the constructor. Reading its properties
                ' follows the DBNull rules of DTTableDataRow.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' This returns the DataRowAction passed to the constructor. Handlers branch on it
                ' to decide how to treat the row.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
