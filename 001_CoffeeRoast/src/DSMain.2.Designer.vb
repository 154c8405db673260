Option Strict Off
Option Explicit On

Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTMainRow)
        
        Private columnM9 As Global.System.Data.DataColumn
        
        Private columnM10 As Global.System.Data.DataColumn
        
        Private columnD1 As Global.System.Data.DataColumn
        
        Private columnD2 As Global.System.Data.DataColumn
        
        Private columnD3 As Global.System.Data.DataColumn
        
        Private columnD4 As Global.System.Data.DataColumn
        
        Private columnD5 As Global.System.Data.DataColumn
        
        Private columnD6 As Global.System.Data.DataColumn
        
        Private columnD7 As Global.System.Data.DataColumn
        
        Private columnD8 As Global.System.Data.DataColumn
        
        Private columnD9 As Global.System.Data.DataColumn
        
        Private columnD10 As Global.System.Data.DataColumn
        
        Private columnBCS1 As Global.System.Data.DataColumn
        
        Private columnBCS2 As Global.System.Data.DataColumn
        
        Private columnBCS3 As Global.System.Data.DataColumn
        
        Private columnBCS4 As Global.System.Data.DataColumn
        
        Private columnBCS5 As Global.System.Data.DataColumn
        
        Private columnBCS6 As Global.System.Data.DataColumn
        
        Private columnBCS7 As Global.System.Data.DataColumn
        
        Private columnBCS8 As Global.System.Data.DataColumn
        
        Private columnBCS9 As Global.System.Data.DataColumn
        
        Private columnBCS10 As Global.System.Data.DataColumn
        
        Private columnRCS1 As Global.System.Data.DataColumn
        
        Private columnRCS2 As Global.System.Data.DataColumn
        
        Private columnRCS3 As Global.System.Data.DataColumn
        
        Private columnRCS4 As Global.System.Data.DataColumn
        
        Private columnRCS5 As Global.System.Data.DataColumn
        
        Private columnRCS6 As Global.System.Data.DataColumn
        
        Private columnRCS7 As Global.System.Data.DataColumn
        
        Private columnRCS8 As Global.System.Data.DataColumn
        
        Private columnRCS9 As Global.System.Data.DataColumn
        
        Private columnRCS10 As Global.System.Data.DataColumn
        
        Private columnDT1CrackD As Global.System.Data.DataColumn
        
        Private columnDT1RoastD As Global.System.Data.DataColumn
        
        Private columnDT2CrackD As Global.System.Data.DataColumn
        
        Private columnDT2RoastD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property D10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCS10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCS10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCS10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCS10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DT1CrackDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDT1CrackD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DT1RoastDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDT1RoastD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DT2CrackDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDT2CrackD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DT2RoastDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDT2RoastD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTMainRow
            Get
                Return CType(Me.Rows(index),DTMainRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DTMainRowChanging As DTMainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DTMainRowChanged As DTMainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DTMainRowDeleting As DTMainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DTMainRowDeleted As DTMainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDTMainRow(ByVal row As DTMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDTMainRow(ByVal ProfileID As String, ByVal ProfileName As String, ByVal ProfileTime As String, ByVal BatchSize As String, ByVal LoadTemp As String, ByVal DumpTemp As String, ByVal Ambient As String, ByVal Humidity As String, ByVal CupNotes As String, ByVal ImGraph As String, ByVal ImCup As String, ByVal ImBCPM As String, ByVal FirstStart As String, ByVal FirstEnd As String, ByVal SecondStart As String, ByVal SecondEnd As String, ByVal FirstDiff As String, ByVal SecondDiff As String, ByVal RoRAvg As String, ByVal RoRMode As String, ByVal ImColorSweet As String, ByVal AgtronNo As String, ByVal AgtronName As String, ByVal AgtronAvg As String, ByVal AgtronMode As String, ByVal AgtronSD As String, ByVal DevTime1 As String, ByVal DevTime2 As String, ByVal ImRoast As String, ByVal DevTimeR1 As String, ByVal DevTimeR2 As String, ByVal DevTimeRC1 As String, ByVal DevTimeRC2 As String, ByVal DevTimeC1 As String, ByVal DevTimeC2 As String, ByVal DevTimeDiff1 As String, ByVal DevTimeDiff2 As String, ByVal DevTimeDiffR1 As String, ByVal DevTimeDiffR2 As String, ByVal RoRAvg1 As String, ByVal RoRMode1 As String, ByVal Modified As String, ByVal TurnPoint As String, ByVal EndWeight As String, ByVal WeightLossPCent As String, ByVal WeightLossKG As String, ByVal AgtronColour As String, ByVal BlendCupScore As String, ByVal Blend1 As String, ByVal Blend2 As String, ByVal Blend3 As String, ByVal Blend4 As String, ByVal Blend5 As String, ByVal Blend6 As String, ByVal Blend7 As String, ByVal Blend8 As String, ByVal Blend9 As String, ByVal Blend10 As String, ByVal KGS1 As String, ByVal KGS2 As String, ByVal KGS3 As String, ByVal KGS4 As String, ByVal KGS5 As String, ByVal KGS6 As String, ByVal KGS7 As String, ByVal KGS8 As String, ByVal KGS9 As String, ByVal KGS10 As String, ByVal CTY1 As String, ByVal CTY2 As String, ByVal CTY3 As String, ByVal CTY4 As String, ByVal CTY5 As String, ByVal CTY6 As String, ByVal CTY7 As String, ByVal CTY8 As String, ByVal CTY9 As String, ByVal CTY10 As String, ByVal ESTE1 As String, ByVal ESTE2 As String, ByVal ESTE3 As String, ByVal ESTE4 As String, ByVal ESTE5 As String, ByVal ESTE6 As String, ByVal ESTE7 As String, ByVal ESTE8 As String, ByVal ESTE9 As String, ByVal ESTE10 As String, ByVal VTY1 As String, ByVal VTY2 As String, ByVal VTY3 As String, ByVal VTY4 As String, ByVal VTY5 As String, ByVal VTY6 As String, ByVal VTY7 As String, ByVal VTY8 As String, ByVal VTY9 As String, ByVal VTY10 As String, ByVal HD1 As String, ByVal HD2 As String, ByVal HD3 As String, ByVal HD4 As String, ByVal HD5 As String, ByVal HD6 As String, ByVal HD7 As String, ByVal HD8 As String, ByVal HD9 As String, ByVal HD10 As String, ByVal CERT1 As String, ByVal CERT2 As String, ByVal CERT3 As String, ByVal CERT4 As String, ByVal CERT5 As String, ByVal CERT6 As String, ByVal CERT7 As String, ByVal CERT8 As String, ByVal CERT9 As String, ByVal CERT10 As String, ByVal PRO1 As String, ByVal PRO2 As String, ByVal PRO3 As String, ByVal PRO4 As String, ByVal PRO5 As String, ByVal PRO6 As String, ByVal PRO7 As String, ByVal PRO8 As String, ByVal PRO9 As String, ByVal PRO10 As String, ByVal SS1 As String, ByVal SS2 As String, ByVal SS3 As String, ByVal SS4 As String, ByVal SS5 As String, ByVal SS6 As String, ByVal SS7 As String, ByVal SS8 As String, ByVal SS9 As String, ByVal SS10 As String, ByVal M1 As String, ByVal M2 As String, ByVal M3 As String, ByVal M4 As String, ByVal M5 As String, ByVal M6 As String, ByVal M7 As String, ByVal M8 As String, ByVal M9 As String, ByVal M10 As String, ByVal D1 As String, ByVal D2 As String, ByVal D3 As String, ByVal D4 As String, ByVal D5 As String, ByVal D6 As String, ByVal D7 As String, ByVal D8 As String, ByVal D9 As String, ByVal D10 As String, ByVal BCS1 As String, ByVal BCS2 As String, ByVal BCS3 As String, ByVal BCS4 As String, ByVal BCS5 As String, ByVal BCS6 As String, ByVal BCS7 As String, ByVal BCS8 As String, ByVal BCS9 As String, ByVal BCS10 As String, ByVal RCS1 As String, ByVal RCS2 As String, ByVal RCS3 As String, ByVal RCS4 As String, ByVal RCS5 As String, ByVal RCS6 As String, ByVal RCS7 As String, ByVal RCS8 As String, ByVal RCS9 As String, ByVal RCS10 As String, ByVal DT1CrackD As String, ByVal DT1RoastD As String, ByVal DT2CrackD As String, ByVal DT2RoastD As String) As DTMainRow
            Dim rowDTMainRow As DTMainRow = CType(Me.NewRow,DTMainRow)
            Dim columnValuesArray() As Object = New Object() {ProfileID, ProfileName, ProfileTime, BatchSize, LoadTemp, DumpTemp, Ambient, Humidity, CupNotes, ImGraph, ImCup, ImBCPM, FirstStart, FirstEnd, SecondStart, SecondEnd, FirstDiff, SecondDiff, RoRAvg, RoRMode, ImColorSweet, AgtronNo, AgtronName, AgtronAvg, AgtronMode, AgtronSD, DevTime1, DevTime2, ImRoast, DevTimeR1, DevTimeR2, DevTimeRC1, DevTimeRC2, DevTimeC1, DevTimeC2, DevTimeDiff1, DevTimeDiff2, DevTimeDiffR1, DevTimeDiffR2, RoRAvg1, RoRMode1, Modified, TurnPoint, EndWeight, WeightLossPCent, WeightLossKG, AgtronColour, BlendCupScore, Blend1, Blend2, Blend3, Blend4, Blend5, Blend6, Blend7, Blend8, Blend9, Blend10, KGS1, KGS2, KGS3, KGS4, KGS5, KGS6, KGS7, KGS8, KGS9, KGS10, CTY1, CTY2, CTY3, CTY4, CTY5, CTY6, CTY7, CTY8, CTY9, CTY10, ESTE1, ESTE2, ESTE3, ESTE4, ESTE5, ESTE6, ESTE7, ESTE8, ESTE9, ESTE10, VTY1, VTY2, VTY3, VTY4, VTY5, VTY6, VTY7, VTY8, VTY9, VTY10, HD1, HD2, HD3, HD4, HD5, HD6, HD7, HD8, HD9, HD10, CERT1, CERT2, CERT3, CERT4, CERT5, CERT6, CERT7, CERT8, CERT9, CERT10, PRO1, PRO2, PRO3, PRO4, PRO5, PRO6, PRO7, PRO8, PRO9, PRO10, SS1, SS2, SS3, SS4, SS5, SS6, SS7, SS8, SS9, SS10, M1, M2, M3, M4, M5, M6, M7, M8, M9, M10, D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, BCS1, BCS2, BCS3, BCS4, BCS5, BCS6, BCS7, BCS8, BCS9, BCS10, RCS1, RCS2, RCS3, RCS4, RCS5, RCS6, RCS7, RCS8, RCS9, RCS10, DT1CrackD, DT1RoastD, DT2CrackD, DT2RoastD}
            rowDTMainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTMainRow)
            Return rowDTMainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTMainDataTable = CType(MyBase.Clone,DTMainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTMainDataTable()
        End Function
        
    End Class
    
End Class
