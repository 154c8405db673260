Option Strict Off
Option Explicit On

'The ProfileRow table's column properties for ProfileID to M8 (M9 on are in DSMain.2), with
'its InitVars and InitClass: the columns frmExport adds, in that order.
Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTMainRow)
        
        ''' <summary>
        ''' Returns column001, which holds ProfileID. Like every accessor here, it returns Nothing
        ''' until InitVars or InitClass has set the field. When InitClass fills an empty table, this
        ''' column is at ordinal 0, and each columnNNN after it is at ordinal NNN - 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column001
            End Get
        End Property
        
        ''' <summary>
        ''' ProfileName is column002, ordinal 1 in InitClass's order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column002
            End Get
        End Property
        
        ''' <summary>
        ''' ProfileTime is column003, ordinal 2. Its type is String like every column here, so any
        ''' time in it is stored as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column003
            End Get
        End Property
        
        ''' <summary>
        ''' BatchSize is column004, ordinal 3, and holds text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BatchSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column004
            End Get
        End Property
        
        ''' <summary>
        ''' LoadTemp is column005, ordinal 4. Because the column is String, a DataView sorted on it
        ''' compares text, so "90" sorts after "180".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LoadTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column005
            End Get
        End Property
        
        ''' <summary>
        ''' DumpTemp is column006, ordinal 5. Numbers are held as text, as in LoadTemp.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DumpTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column006
            End Get
        End Property
        
        ''' <summary>
        ''' Ambient is column007, ordinal 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmbientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column007
            End Get
        End Property
        
        ''' <summary>
        ''' Humidity is column008, ordinal 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HumidityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column008
            End Get
        End Property
        
        ''' <summary>
        ''' CupNotes is column009, ordinal 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CupNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column009
            End Get
        End Property
        
        ''' <summary>
        ''' ImGraph is column010, ordinal 9. Like the other Im columns it is declared String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImGraphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column010
            End Get
        End Property
        
        ''' <summary>
        ''' ImCup is column011, ordinal 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImCupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column011
            End Get
        End Property
        
        ''' <summary>
        ''' ImBCPM is column012, ordinal 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImBCPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column012
            End Get
        End Property
        
        ''' <summary>
        ''' FirstStart is column013, ordinal 12. With FirstEnd, SecondStart and SecondEnd it forms
        ''' four neighbouring columns at ordinals 12 to 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column013
            End Get
        End Property
        
        ''' <summary>
        ''' FirstEnd is column014, ordinal 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column014
            End Get
        End Property
        
        ''' <summary>
        ''' SecondStart is column015, ordinal 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecondStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column015
            End Get
        End Property
        
        ''' <summary>
        ''' SecondEnd is column016, ordinal 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecondEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column016
            End Get
        End Property
        
        ''' <summary>
        ''' FirstDiff is column017, ordinal 16. The table has no expression for it, so whatever is
        ''' stored is kept as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column017
            End Get
        End Property
        
        ''' <summary>
        ''' SecondDiff is column018, ordinal 17. It is stored, not computed, like FirstDiff.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecondDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column018
            End Get
        End Property
        
        ''' <summary>
        ''' RoRAvg is column019, ordinal 18. It is distinct from RoRAvg1, which is column040.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoRAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column019
            End Get
        End Property
        
        ''' <summary>
        ''' RoRMode is column020, ordinal 19. It is distinct from RoRMode1, which is column041.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoRModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column020
            End Get
        End Property
        
        ''' <summary>
        ''' ImColorSweet is column021, ordinal 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImColorSweetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column021
            End Get
        End Property
        
        ''' <summary>
        ''' AgtronNo is column022, ordinal 21. It is the first of five Agtron columns at ordinals 21
        ''' to 25; AgtronColour is separate, at ordinal 46.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgtronNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column022
            End Get
        End Property
        
        ''' <summary>
        ''' AgtronName is column023, ordinal 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgtronNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column023
            End Get
        End Property
        
        ''' <summary>
        ''' AgtronAvg is column024, ordinal 23. It is held as text like every column here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgtronAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column024
            End Get
        End Property
        
        ''' <summary>
        ''' AgtronMode is column025, ordinal 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgtronModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column025
            End Get
        End Property
        
        ''' <summary>
        ''' AgtronSD is column026, ordinal 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgtronSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column026
            End Get
        End Property
        
        ''' <summary>
        ''' DevTime1 is column027, ordinal 26. DevTime2 follows at 27, but ImRoast comes next at 28,
        ''' before the other DevTime columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTime1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column027
            End Get
        End Property
        
        ''' <summary>
        ''' DevTime2 is column028, ordinal 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTime2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column028
            End Get
        End Property
        
        ''' <summary>
        ''' ImRoast is column029, ordinal 28. It sits between DevTime2 and DevTimeR1 in column
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImRoastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column029
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeR1 is column030, ordinal 29. The DevTime R, RC, C, Diff and DiffR columns come in
        ''' 1/2 pairs from here to ordinal 38.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column030
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeR2 is column031, ordinal 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column031
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeRC1 is column032, ordinal 31.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeRC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column032
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeRC2 is column033, ordinal 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeRC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column033
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeC1 is column034, ordinal 33.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column034
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeC2 is column035, ordinal 34.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column035
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeDiff1 is column036, ordinal 35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeDiff1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column036
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeDiff2 is column037, ordinal 36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeDiff2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column037
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeDiffR1 is column038, ordinal 37.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeDiffR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column038
            End Get
        End Property
        
        ''' <summary>
        ''' DevTimeDiffR2 is column039, ordinal 38. It is the last of the DevTime pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DevTimeDiffR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column039
            End Get
        End Property
        
        ''' <summary>
        ''' RoRAvg1 is column040, ordinal 39. Its name differs from RoRAvg (column019) only by the
        ''' trailing 1, so the two are easy to confuse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoRAvg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column040
            End Get
        End Property
        
        ''' <summary>
        ''' RoRMode1 is column041, ordinal 40. It pairs with RoRAvg1 as RoRMode pairs with RoRAvg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoRMode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column041
            End Get
        End Property
        
        ''' <summary>
        ''' Modified is column042, ordinal 41. It is String, so any date written here is kept in
        ''' whatever text form the writer used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column042
            End Get
        End Property
        
        ''' <summary>
        ''' TurnPoint is column043, ordinal 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TurnPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column043
            End Get
        End Property
        
        ''' <summary>
        ''' EndWeight is column044, ordinal 43.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column044
            End Get
        End Property
        
        ''' <summary>
        ''' WeightLossPCent is column045, ordinal 44. It is stored text; nothing in the table
        ''' derives it from BatchSize or EndWeight.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeightLossPCentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column045
            End Get
        End Property
        
        ''' <summary>
        ''' WeightLossKG is column046, ordinal 45. It is stored text, like WeightLossPCent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeightLossKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column046
            End Get
        End Property
        
        ''' <summary>
        ''' AgtronColour is column047, ordinal 46. It sits apart from the other Agtron columns at 21
        ''' to 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgtronColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column047
            End Get
        End Property
        
        ''' <summary>
        ''' BlendCupScore is column048, ordinal 47. It is the single column just before the ten
        ''' Blend columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BlendCupScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column048
            End Get
        End Property
        
        ''' <summary>
        ''' Blend1 is column049, ordinal 48. Blend1 to Blend10 take column049 to column058, ordinals
        ''' 48 to 57, so BlendN is at ordinal 47 + N.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column049
            End Get
        End Property
        
        ''' <summary>
        ''' Blend2 is column050, ordinal 49.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column050
            End Get
        End Property
        
        ''' <summary>
        ''' Blend3 is column051, ordinal 50.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column051
            End Get
        End Property
        
        ''' <summary>
        ''' Blend4 is column052, ordinal 51.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column052
            End Get
        End Property
        
        ''' <summary>
        ''' Blend5 is column053, ordinal 52.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column053
            End Get
        End Property
        
        ''' <summary>
        ''' Blend6 is column054, ordinal 53.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column054
            End Get
        End Property
        
        ''' <summary>
        ''' Blend7 is column055, ordinal 54.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column055
            End Get
        End Property
        
        ''' <summary>
        ''' Blend8 is column056, ordinal 55.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column056
            End Get
        End Property
        
        ''' <summary>
        ''' Blend9 is column057, ordinal 56.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column057
            End Get
        End Property
        
        ''' <summary>
        ''' Blend10 is column058, ordinal 57. It is the last Blend column; the KGS set starts right
        ''' after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blend10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column058
            End Get
        End Property
        
        ''' <summary>
        ''' KGS1 is column059, ordinal 58. KGS1 to KGS10 use ordinals 58 to 67, so KGSN is at
        ''' ordinal 57 + N and its field is column(058 + N).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column059
            End Get
        End Property
        
        ''' <summary>
        ''' KGS2 is column060, ordinal 59.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column060
            End Get
        End Property
        
        ''' <summary>
        ''' KGS3 is column061, ordinal 60.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column061
            End Get
        End Property
        
        ''' <summary>
        ''' KGS4 is column062, ordinal 61.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column062
            End Get
        End Property
        
        ''' <summary>
        ''' KGS5 is column063, ordinal 62.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column063
            End Get
        End Property
        
        ''' <summary>
        ''' KGS6 is column064, ordinal 63.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column064
            End Get
        End Property
        
        ''' <summary>
        ''' KGS7 is column065, ordinal 64.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column065
            End Get
        End Property
        
        ''' <summary>
        ''' KGS8 is column066, ordinal 65.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column066
            End Get
        End Property
        
        ''' <summary>
        ''' KGS9 is column067, ordinal 66.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column067
            End Get
        End Property
        
        ''' <summary>
        ''' KGS10 is column068, ordinal 67.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KGS10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column068
            End Get
        End Property
        
        ''' <summary>
        ''' CTY1 is column069, ordinal 68. CTY1 to CTY10 use ordinals 68 to 77; CTYN is at 67 + N.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column069
            End Get
        End Property
        
        ''' <summary>
        ''' CTY2 is column070, ordinal 69.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column070
            End Get
        End Property
        
        ''' <summary>
        ''' CTY3 is column071, ordinal 70.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column071
            End Get
        End Property
        
        ''' <summary>
        ''' CTY4 is column072, ordinal 71.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column072
            End Get
        End Property
        
        ''' <summary>
        ''' CTY5 is column073, ordinal 72.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column073
            End Get
        End Property
        
        ''' <summary>
        ''' CTY6 is column074, ordinal 73.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column074
            End Get
        End Property
        
        ''' <summary>
        ''' CTY7 is column075, ordinal 74.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column075
            End Get
        End Property
        
        ''' <summary>
        ''' CTY8 is column076, ordinal 75.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column076
            End Get
        End Property
        
        ''' <summary>
        ''' CTY9 is column077, ordinal 76.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column077
            End Get
        End Property
        
        ''' <summary>
        ''' CTY10 is column078, ordinal 77.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTY10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column078
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE1 is column079, ordinal 78. ESTE1 to ESTE10 use ordinals 78 to 87; ESTEN is at 77 +
        ''' N.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column079
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE2 is column080, ordinal 79.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column080
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE3 is column081, ordinal 80.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column081
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE4 is column082, ordinal 81.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column082
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE5 is column083, ordinal 82.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column083
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE6 is column084, ordinal 83.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column084
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE7 is column085, ordinal 84.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column085
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE8 is column086, ordinal 85.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column086
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE9 is column087, ordinal 86.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column087
            End Get
        End Property
        
        ''' <summary>
        ''' ESTE10 is column088, ordinal 87.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTE10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column088
            End Get
        End Property
        
        ''' <summary>
        ''' VTY1 is column089, ordinal 88. VTY1 to VTY10 use ordinals 88 to 97; VTYN is at 87 + N.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column089
            End Get
        End Property
        
        ''' <summary>
        ''' VTY2 is column090, ordinal 89.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column090
            End Get
        End Property
        
        ''' <summary>
        ''' VTY3 is column091, ordinal 90.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column091
            End Get
        End Property
        
        ''' <summary>
        ''' VTY4 is column092, ordinal 91.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column092
            End Get
        End Property
        
        ''' <summary>
        ''' VTY5 is column093, ordinal 92.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column093
            End Get
        End Property
        
        ''' <summary>
        ''' VTY6 is column094, ordinal 93.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column094
            End Get
        End Property
        
        ''' <summary>
        ''' VTY7 is column095, ordinal 94.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column095
            End Get
        End Property
        
        ''' <summary>
        ''' VTY8 is column096, ordinal 95.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column096
            End Get
        End Property
        
        ''' <summary>
        ''' VTY9 is column097, ordinal 96.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column097
            End Get
        End Property
        
        ''' <summary>
        ''' VTY10 is column098, ordinal 97.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VTY10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column098
            End Get
        End Property
        
        ''' <summary>
        ''' HD1 is column099, ordinal 98. HD1 to HD10 use ordinals 98 to 107; the field numbers
        ''' cross 100 inside this set, at HD2 = column100.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column099
            End Get
        End Property
        
        ''' <summary>
        ''' HD2 is column100, ordinal 99.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column100
            End Get
        End Property
        
        ''' <summary>
        ''' HD3 is column101, ordinal 100.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column101
            End Get
        End Property
        
        ''' <summary>
        ''' HD4 is column102, ordinal 101.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column102
            End Get
        End Property
        
        ''' <summary>
        ''' HD5 is column103, ordinal 102.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column103
            End Get
        End Property
        
        ''' <summary>
        ''' HD6 is column104, ordinal 103.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column104
            End Get
        End Property
        
        ''' <summary>
        ''' HD7 is column105, ordinal 104.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column105
            End Get
        End Property
        
        ''' <summary>
        ''' HD8 is column106, ordinal 105.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column106
            End Get
        End Property
        
        ''' <summary>
        ''' HD9 is column107, ordinal 106.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column107
            End Get
        End Property
        
        ''' <summary>
        ''' HD10 is column108, ordinal 107.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column108
            End Get
        End Property
        
        ''' <summary>
        ''' CERT1 is column109, ordinal 108. CERT1 to CERT10 use ordinals 108 to 117; CERTN is at
        ''' 107 + N.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column109
            End Get
        End Property
        
        ''' <summary>
        ''' CERT2 is column110, ordinal 109.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column110
            End Get
        End Property
        
        ''' <summary>
        ''' CERT3 is column111, ordinal 110.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column111
            End Get
        End Property
        
        ''' <summary>
        ''' CERT4 is column112, ordinal 111.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column112
            End Get
        End Property
        
        ''' <summary>
        ''' CERT5 is column113, ordinal 112.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column113
            End Get
        End Property
        
        ''' <summary>
        ''' CERT6 is column114, ordinal 113.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column114
            End Get
        End Property
        
        ''' <summary>
        ''' CERT7 is column115, ordinal 114.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column115
            End Get
        End Property
        
        ''' <summary>
        ''' CERT8 is column116, ordinal 115.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column116
            End Get
        End Property
        
        ''' <summary>
        ''' CERT9 is column117, ordinal 116.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column117
            End Get
        End Property
        
        ''' <summary>
        ''' CERT10 is column118, ordinal 117.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CERT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column118
            End Get
        End Property
        
        ''' <summary>
        ''' PRO1 is column119, ordinal 118. PRO1 to PRO10 use ordinals 118 to 127; PRON is at 117 +
        ''' N.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column119
            End Get
        End Property
        
        ''' <summary>
        ''' PRO2 is column120, ordinal 119.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column120
            End Get
        End Property
        
        ''' <summary>
        ''' PRO3 is column121, ordinal 120.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column121
            End Get
        End Property
        
        ''' <summary>
        ''' PRO4 is column122, ordinal 121.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column122
            End Get
        End Property
        
        ''' <summary>
        ''' PRO5 is column123, ordinal 122.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column123
            End Get
        End Property
        
        ''' <summary>
        ''' PRO6 is column124, ordinal 123.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column124
            End Get
        End Property
        
        ''' <summary>
        ''' PRO7 is column125, ordinal 124.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column125
            End Get
        End Property
        
        ''' <summary>
        ''' PRO8 is column126, ordinal 125.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column126
            End Get
        End Property
        
        ''' <summary>
        ''' PRO9 is column127, ordinal 126.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column127
            End Get
        End Property
        
        ''' <summary>
        ''' PRO10 is column128, ordinal 127.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRO10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column128
            End Get
        End Property
        
        ''' <summary>
        ''' SS1 is column129, ordinal 128. SS1 to SS10 use ordinals 128 to 137; SSN is at 127 + N.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column129
            End Get
        End Property
        
        ''' <summary>
        ''' SS2 is column130, ordinal 129.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column130
            End Get
        End Property
        
        ''' <summary>
        ''' SS3 is column131, ordinal 130.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column131
            End Get
        End Property
        
        ''' <summary>
        ''' SS4 is column132, ordinal 131.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column132
            End Get
        End Property
        
        ''' <summary>
        ''' SS5 is column133, ordinal 132.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column133
            End Get
        End Property
        
        ''' <summary>
        ''' SS6 is column134, ordinal 133.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column134
            End Get
        End Property
        
        ''' <summary>
        ''' SS7 is column135, ordinal 134.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column135
            End Get
        End Property
        
        ''' <summary>
        ''' SS8 is column136, ordinal 135.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column136
            End Get
        End Property
        
        ''' <summary>
        ''' SS9 is column137, ordinal 136.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column137
            End Get
        End Property
        
        ''' <summary>
        ''' SS10 is column138, ordinal 137.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SS10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column138
            End Get
        End Property
        
        ''' <summary>
        ''' M1 is column139, ordinal 138. M1 to M8 use column139 to column146, ordinals 138 to 145.
        ''' M9 and M10 continue at 146 and 147 but use the named fields columnM9 and columnM10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column139
            End Get
        End Property
        
        ''' <summary>
        ''' M2 is column140, ordinal 139.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column140
            End Get
        End Property
        
        ''' <summary>
        ''' M3 is column141, ordinal 140.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column141
            End Get
        End Property
        
        ''' <summary>
        ''' M4 is column142, ordinal 141.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column142
            End Get
        End Property
        
        ''' <summary>
        ''' M5 is column143, ordinal 142.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column143
            End Get
        End Property
        
        ''' <summary>
        ''' M6 is column144, ordinal 143.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column144
            End Get
        End Property
        
        ''' <summary>
        ''' M7 is column145, ordinal 144.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column145
            End Get
        End Property
        
        ''' <summary>
        ''' M8 is column146, ordinal 145. It is the last accessor backed by a numbered field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column146
            End Get
        End Property
        
        ''' <summary>
        ''' Rebinds every column field to a column already in the table, looked up by name rather
        ''' than created. A name the collection lacks makes the indexer return Nothing, so that
        ''' accessor then returns Nothing. The name lookup ignores case, but each string must still
        ''' name exactly the column InitClass adds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The numbered fields column001 to column146 take the names ProfileID to M8 in the
            ' same order InitClass adds them. Renaming a column means changing the string here and
            ' in InitClass together.
            Me.column001 = MyBase.Columns("ProfileID")
            Me.column002 = MyBase.Columns("ProfileName")
            Me.column003 = MyBase.Columns("ProfileTime")
            Me.column004 = MyBase.Columns("BatchSize")
            Me.column005 = MyBase.Columns("LoadTemp")
            Me.column006 = MyBase.Columns("DumpTemp")
            Me.column007 = MyBase.Columns("Ambient")
            Me.column008 = MyBase.Columns("Humidity")
            Me.column009 = MyBase.Columns("CupNotes")
            Me.column010 = MyBase.Columns("ImGraph")
            Me.column011 = MyBase.Columns("ImCup")
            Me.column012 = MyBase.Columns("ImBCPM")
            Me.column013 = MyBase.Columns("FirstStart")
            Me.column014 = MyBase.Columns("FirstEnd")
            Me.column015 = MyBase.Columns("SecondStart")
            Me.column016 = MyBase.Columns("SecondEnd")
            Me.column017 = MyBase.Columns("FirstDiff")
            Me.column018 = MyBase.Columns("SecondDiff")
            Me.column019 = MyBase.Columns("RoRAvg")
            Me.column020 = MyBase.Columns("RoRMode")
            Me.column021 = MyBase.Columns("ImColorSweet")
            Me.column022 = MyBase.Columns("AgtronNo")
            Me.column023 = MyBase.Columns("AgtronName")
            Me.column024 = MyBase.Columns("AgtronAvg")
            Me.column025 = MyBase.Columns("AgtronMode")
            Me.column026 = MyBase.Columns("AgtronSD")
            Me.column027 = MyBase.Columns("DevTime1")
            Me.column028 = MyBase.Columns("DevTime2")
            Me.column029 = MyBase.Columns("ImRoast")
            Me.column030 = MyBase.Columns("DevTimeR1")
            Me.column031 = MyBase.Columns("DevTimeR2")
            Me.column032 = MyBase.Columns("DevTimeRC1")
            Me.column033 = MyBase.Columns("DevTimeRC2")
            Me.column034 = MyBase.Columns("DevTimeC1")
            Me.column035 = MyBase.Columns("DevTimeC2")
            Me.column036 = MyBase.Columns("DevTimeDiff1")
            Me.column037 = MyBase.Columns("DevTimeDiff2")
            Me.column038 = MyBase.Columns("DevTimeDiffR1")
            Me.column039 = MyBase.Columns("DevTimeDiffR2")
            Me.column040 = MyBase.Columns("RoRAvg1")
            Me.column041 = MyBase.Columns("RoRMode1")
            Me.column042 = MyBase.Columns("Modified")
            Me.column043 = MyBase.Columns("TurnPoint")
            Me.column044 = MyBase.Columns("EndWeight")
            Me.column045 = MyBase.Columns("WeightLossPCent")
            Me.column046 = MyBase.Columns("WeightLossKG")
            Me.column047 = MyBase.Columns("AgtronColour")
            Me.column048 = MyBase.Columns("BlendCupScore")
            ' Blend1 to Blend10 bind to column049 to column058.
            Me.column049 = MyBase.Columns("Blend1")
            Me.column050 = MyBase.Columns("Blend2")
            Me.column051 = MyBase.Columns("Blend3")
            Me.column052 = MyBase.Columns("Blend4")
            Me.column053 = MyBase.Columns("Blend5")
            Me.column054 = MyBase.Columns("Blend6")
            Me.column055 = MyBase.Columns("Blend7")
            Me.column056 = MyBase.Columns("Blend8")
            Me.column057 = MyBase.Columns("Blend9")
            Me.column058 = MyBase.Columns("Blend10")
            ' KGS1 to KGS10 bind to column059 to column068.
            Me.column059 = MyBase.Columns("KGS1")
            Me.column060 = MyBase.Columns("KGS2")
            Me.column061 = MyBase.Columns("KGS3")
            Me.column062 = MyBase.Columns("KGS4")
            Me.column063 = MyBase.Columns("KGS5")
            Me.column064 = MyBase.Columns("KGS6")
            Me.column065 = MyBase.Columns("KGS7")
            Me.column066 = MyBase.Columns("KGS8")
            Me.column067 = MyBase.Columns("KGS9")
            Me.column068 = MyBase.Columns("KGS10")
            ' CTY1 to CTY10 bind to column069 to column078.
            Me.column069 = MyBase.Columns("CTY1")
            Me.column070 = MyBase.Columns("CTY2")
            Me.column071 = MyBase.Columns("CTY3")
            Me.column072 = MyBase.Columns("CTY4")
            Me.column073 = MyBase.Columns("CTY5")
            Me.column074 = MyBase.Columns("CTY6")
            Me.column075 = MyBase.Columns("CTY7")
            Me.column076 = MyBase.Columns("CTY8")
            Me.column077 = MyBase.Columns("CTY9")
            Me.column078 = MyBase.Columns("CTY10")
            ' ESTE1 to ESTE10 bind to column079 to column088.
            Me.column079 = MyBase.Columns("ESTE1")
            Me.column080 = MyBase.Columns("ESTE2")
            Me.column081 = MyBase.Columns("ESTE3")
            Me.column082 = MyBase.Columns("ESTE4")
            Me.column083 = MyBase.Columns("ESTE5")
            Me.column084 = MyBase.Columns("ESTE6")
            Me.column085 = MyBase.Columns("ESTE7")
            Me.column086 = MyBase.Columns("ESTE8")
            Me.column087 = MyBase.Columns("ESTE9")
            Me.column088 = MyBase.Columns("ESTE10")
            ' VTY1 to VTY10 bind to column089 to column098.
            Me.column089 = MyBase.Columns("VTY1")
            Me.column090 = MyBase.Columns("VTY2")
            Me.column091 = MyBase.Columns("VTY3")
            Me.column092 = MyBase.Columns("VTY4")
            Me.column093 = MyBase.Columns("VTY5")
            Me.column094 = MyBase.Columns("VTY6")
            Me.column095 = MyBase.Columns("VTY7")
            Me.column096 = MyBase.Columns("VTY8")
            Me.column097 = MyBase.Columns("VTY9")
            Me.column098 = MyBase.Columns("VTY10")
            ' HD1 to HD10 bind to column099 to column108.
            Me.column099 = MyBase.Columns("HD1")
            Me.column100 = MyBase.Columns("HD2")
            Me.column101 = MyBase.Columns("HD3")
            Me.column102 = MyBase.Columns("HD4")
            Me.column103 = MyBase.Columns("HD5")
            Me.column104 = MyBase.Columns("HD6")
            Me.column105 = MyBase.Columns("HD7")
            Me.column106 = MyBase.Columns("HD8")
            Me.column107 = MyBase.Columns("HD9")
            Me.column108 = MyBase.Columns("HD10")
            ' CERT1 to CERT10 bind to column109 to column118.
            Me.column109 = MyBase.Columns("CERT1")
            Me.column110 = MyBase.Columns("CERT2")
            Me.column111 = MyBase.Columns("CERT3")
            Me.column112 = MyBase.Columns("CERT4")
            Me.column113 = MyBase.Columns("CERT5")
            Me.column114 = MyBase.Columns("CERT6")
            Me.column115 = MyBase.Columns("CERT7")
            Me.column116 = MyBase.Columns("CERT8")
            Me.column117 = MyBase.Columns("CERT9")
            Me.column118 = MyBase.Columns("CERT10")
            ' PRO1 to PRO10 bind to column119 to column128.
            Me.column119 = MyBase.Columns("PRO1")
            Me.column120 = MyBase.Columns("PRO2")
            Me.column121 = MyBase.Columns("PRO3")
            Me.column122 = MyBase.Columns("PRO4")
            Me.column123 = MyBase.Columns("PRO5")
            Me.column124 = MyBase.Columns("PRO6")
            Me.column125 = MyBase.Columns("PRO7")
            Me.column126 = MyBase.Columns("PRO8")
            Me.column127 = MyBase.Columns("PRO9")
            Me.column128 = MyBase.Columns("PRO10")
            ' SS1 to SS10 bind to column129 to column138.
            Me.column129 = MyBase.Columns("SS1")
            Me.column130 = MyBase.Columns("SS2")
            Me.column131 = MyBase.Columns("SS3")
            Me.column132 = MyBase.Columns("SS4")
            Me.column133 = MyBase.Columns("SS5")
            Me.column134 = MyBase.Columns("SS6")
            Me.column135 = MyBase.Columns("SS7")
            Me.column136 = MyBase.Columns("SS8")
            Me.column137 = MyBase.Columns("SS9")
            Me.column138 = MyBase.Columns("SS10")
            ' M1 to M8 bind to column139 to column146, the last of the numbered fields.
            Me.column139 = MyBase.Columns("M1")
            Me.column140 = MyBase.Columns("M2")
            Me.column141 = MyBase.Columns("M3")
            Me.column142 = MyBase.Columns("M4")
            Me.column143 = MyBase.Columns("M5")
            Me.column144 = MyBase.Columns("M6")
            Me.column145 = MyBase.Columns("M7")
            Me.column146 = MyBase.Columns("M8")
            ' From M9 on, each field is named after its column (columnM9, columnD1 and so on)
            ' instead of numbered. These 36 lookups cover the columns that InitClass adds from
            ' ordinal 146 onward.
            Me.columnM9 = MyBase.Columns("M9")
            Me.columnM10 = MyBase.Columns("M10")
            ' D1 to D10, which InitClass adds at ordinals 148 to 157.
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnD4 = MyBase.Columns("D4")
            Me.columnD5 = MyBase.Columns("D5")
            Me.columnD6 = MyBase.Columns("D6")
            Me.columnD7 = MyBase.Columns("D7")
            Me.columnD8 = MyBase.Columns("D8")
            Me.columnD9 = MyBase.Columns("D9")
            Me.columnD10 = MyBase.Columns("D10")
            ' BCS1 to BCS10, at ordinals 158 to 167.
            Me.columnBCS1 = MyBase.Columns("BCS1")
            Me.columnBCS2 = MyBase.Columns("BCS2")
            Me.columnBCS3 = MyBase.Columns("BCS3")
            Me.columnBCS4 = MyBase.Columns("BCS4")
            Me.columnBCS5 = MyBase.Columns("BCS5")
            Me.columnBCS6 = MyBase.Columns("BCS6")
            Me.columnBCS7 = MyBase.Columns("BCS7")
            Me.columnBCS8 = MyBase.Columns("BCS8")
            Me.columnBCS9 = MyBase.Columns("BCS9")
            Me.columnBCS10 = MyBase.Columns("BCS10")
            ' RCS1 to RCS10, at ordinals 168 to 177.
            Me.columnRCS1 = MyBase.Columns("RCS1")
            Me.columnRCS2 = MyBase.Columns("RCS2")
            Me.columnRCS3 = MyBase.Columns("RCS3")
            Me.columnRCS4 = MyBase.Columns("RCS4")
            Me.columnRCS5 = MyBase.Columns("RCS5")
            Me.columnRCS6 = MyBase.Columns("RCS6")
            Me.columnRCS7 = MyBase.Columns("RCS7")
            Me.columnRCS8 = MyBase.Columns("RCS8")
            Me.columnRCS9 = MyBase.Columns("RCS9")
            Me.columnRCS10 = MyBase.Columns("RCS10")
            ' The four DT columns close the table: DT1CrackD, DT1RoastD, DT2CrackD and DT2RoastD,
            ' at ordinals 178 to 181.
            Me.columnDT1CrackD = MyBase.Columns("DT1CrackD")
            Me.columnDT1RoastD = MyBase.Columns("DT1RoastD")
            Me.columnDT2CrackD = MyBase.Columns("DT2CrackD")
            Me.columnDT2RoastD = MyBase.Columns("DT2RoastD")
        End Sub
        
        ''' <summary>
        ''' Creates and appends all 182 columns, 146 numbered plus 36 named, in one fixed order. The
        ''' order sets each column's ordinal and the order of the columns in written output. Each
        ''' Add fails with a duplicate-name error if the table already has a column of that name, so
        ''' this runs on a table that has none of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is String, has no expression (Nothing), so its values are stored rather
            ' than computed, and uses MappingType.Element, so WriteXml writes each value as a
            ' child element named after the column. ProfileID is added first, at ordinal 0 in an
            ' empty table.
            Me.column001 = New Global.System.Data.DataColumn("ProfileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Add appends at the end of the collection. Moving a creation and Add pair changes the
            ' ordinal of every column after it.
            MyBase.Columns.Add(Me.column001)
            Me.column002 = New Global.System.Data.DataColumn("ProfileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column002)
            Me.column003 = New Global.System.Data.DataColumn("ProfileTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column003)
            Me.column004 = New Global.System.Data.DataColumn("BatchSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column004)
            Me.column005 = New Global.System.Data.DataColumn("LoadTemp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column005)
            Me.column006 = New Global.System.Data.DataColumn("DumpTemp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column006)
            Me.column007 = New Global.System.Data.DataColumn("Ambient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column007)
            Me.column008 = New Global.System.Data.DataColumn("Humidity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column008)
            Me.column009 = New Global.System.Data.DataColumn("CupNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column009)
            Me.column010 = New Global.System.Data.DataColumn("ImGraph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column010)
            Me.column011 = New Global.System.Data.DataColumn("ImCup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column011)
            Me.column012 = New Global.System.Data.DataColumn("ImBCPM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column012)
            Me.column013 = New Global.System.Data.DataColumn("FirstStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column013)
            Me.column014 = New Global.System.Data.DataColumn("FirstEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column014)
            Me.column015 = New Global.System.Data.DataColumn("SecondStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column015)
            Me.column016 = New Global.System.Data.DataColumn("SecondEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column016)
            Me.column017 = New Global.System.Data.DataColumn("FirstDiff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column017)
            Me.column018 = New Global.System.Data.DataColumn("SecondDiff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column018)
            Me.column019 = New Global.System.Data.DataColumn("RoRAvg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column019)
            Me.column020 = New Global.System.Data.DataColumn("RoRMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column020)
            Me.column021 = New Global.System.Data.DataColumn("ImColorSweet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column021)
            Me.column022 = New Global.System.Data.DataColumn("AgtronNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column022)
            Me.column023 = New Global.System.Data.DataColumn("AgtronName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column023)
            Me.column024 = New Global.System.Data.DataColumn("AgtronAvg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column024)
            Me.column025 = New Global.System.Data.DataColumn("AgtronMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column025)
            Me.column026 = New Global.System.Data.DataColumn("AgtronSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column026)
            Me.column027 = New Global.System.Data.DataColumn("DevTime1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column027)
            Me.column028 = New Global.System.Data.DataColumn("DevTime2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column028)
            Me.column029 = New Global.System.Data.DataColumn("ImRoast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column029)
            Me.column030 = New Global.System.Data.DataColumn("DevTimeR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column030)
            Me.column031 = New Global.System.Data.DataColumn("DevTimeR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column031)
            Me.column032 = New Global.System.Data.DataColumn("DevTimeRC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column032)
            Me.column033 = New Global.System.Data.DataColumn("DevTimeRC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column033)
            Me.column034 = New Global.System.Data.DataColumn("DevTimeC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column034)
            Me.column035 = New Global.System.Data.DataColumn("DevTimeC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column035)
            Me.column036 = New Global.System.Data.DataColumn("DevTimeDiff1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column036)
            Me.column037 = New Global.System.Data.DataColumn("DevTimeDiff2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column037)
            Me.column038 = New Global.System.Data.DataColumn("DevTimeDiffR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column038)
            Me.column039 = New Global.System.Data.DataColumn("DevTimeDiffR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column039)
            Me.column040 = New Global.System.Data.DataColumn("RoRAvg1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column040)
            Me.column041 = New Global.System.Data.DataColumn("RoRMode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column041)
            Me.column042 = New Global.System.Data.DataColumn("Modified", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column042)
            Me.column043 = New Global.System.Data.DataColumn("TurnPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column043)
            Me.column044 = New Global.System.Data.DataColumn("EndWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column044)
            Me.column045 = New Global.System.Data.DataColumn("WeightLossPCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column045)
            Me.column046 = New Global.System.Data.DataColumn("WeightLossKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column046)
            Me.column047 = New Global.System.Data.DataColumn("AgtronColour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column047)
            Me.column048 = New Global.System.Data.DataColumn("BlendCupScore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column048)
            ' Blend1 to Blend10 are added consecutively, ordinals 48 to 57.
            Me.column049 = New Global.System.Data.DataColumn("Blend1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column049)
            Me.column050 = New Global.System.Data.DataColumn("Blend2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column050)
            Me.column051 = New Global.System.Data.DataColumn("Blend3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column051)
            Me.column052 = New Global.System.Data.DataColumn("Blend4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column052)
            Me.column053 = New Global.System.Data.DataColumn("Blend5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column053)
            Me.column054 = New Global.System.Data.DataColumn("Blend6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column054)
            Me.column055 = New Global.System.Data.DataColumn("Blend7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column055)
            Me.column056 = New Global.System.Data.DataColumn("Blend8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column056)
            Me.column057 = New Global.System.Data.DataColumn("Blend9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column057)
            Me.column058 = New Global.System.Data.DataColumn("Blend10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column058)
            ' KGS1 to KGS10 follow, ordinals 58 to 67.
            Me.column059 = New Global.System.Data.DataColumn("KGS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column059)
            Me.column060 = New Global.System.Data.DataColumn("KGS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column060)
            Me.column061 = New Global.System.Data.DataColumn("KGS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column061)
            Me.column062 = New Global.System.Data.DataColumn("KGS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column062)
            Me.column063 = New Global.System.Data.DataColumn("KGS5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column063)
            Me.column064 = New Global.System.Data.DataColumn("KGS6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column064)
            Me.column065 = New Global.System.Data.DataColumn("KGS7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column065)
            Me.column066 = New Global.System.Data.DataColumn("KGS8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column066)
            Me.column067 = New Global.System.Data.DataColumn("KGS9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column067)
            Me.column068 = New Global.System.Data.DataColumn("KGS10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column068)
            ' CTY1 to CTY10, ordinals 68 to 77.
            Me.column069 = New Global.System.Data.DataColumn("CTY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column069)
            Me.column070 = New Global.System.Data.DataColumn("CTY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column070)
            Me.column071 = New Global.System.Data.DataColumn("CTY3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column071)
            Me.column072 = New Global.System.Data.DataColumn("CTY4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column072)
            Me.column073 = New Global.System.Data.DataColumn("CTY5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column073)
            Me.column074 = New Global.System.Data.DataColumn("CTY6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column074)
            Me.column075 = New Global.System.Data.DataColumn("CTY7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column075)
            Me.column076 = New Global.System.Data.DataColumn("CTY8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column076)
            Me.column077 = New Global.System.Data.DataColumn("CTY9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column077)
            Me.column078 = New Global.System.Data.DataColumn("CTY10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column078)
            ' ESTE1 to ESTE10, ordinals 78 to 87.
            Me.column079 = New Global.System.Data.DataColumn("ESTE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column079)
            Me.column080 = New Global.System.Data.DataColumn("ESTE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column080)
            Me.column081 = New Global.System.Data.DataColumn("ESTE3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column081)
            Me.column082 = New Global.System.Data.DataColumn("ESTE4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column082)
            Me.column083 = New Global.System.Data.DataColumn("ESTE5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column083)
            Me.column084 = New Global.System.Data.DataColumn("ESTE6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column084)
            Me.column085 = New Global.System.Data.DataColumn("ESTE7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column085)
            Me.column086 = New Global.System.Data.DataColumn("ESTE8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column086)
            Me.column087 = New Global.System.Data.DataColumn("ESTE9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column087)
            Me.column088 = New Global.System.Data.DataColumn("ESTE10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column088)
            ' VTY1 to VTY10, ordinals 88 to 97.
            Me.column089 = New Global.System.Data.DataColumn("VTY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column089)
            Me.column090 = New Global.System.Data.DataColumn("VTY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column090)
            Me.column091 = New Global.System.Data.DataColumn("VTY3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column091)
            Me.column092 = New Global.System.Data.DataColumn("VTY4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column092)
            Me.column093 = New Global.System.Data.DataColumn("VTY5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column093)
            Me.column094 = New Global.System.Data.DataColumn("VTY6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column094)
            Me.column095 = New Global.System.Data.DataColumn("VTY7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column095)
            Me.column096 = New Global.System.Data.DataColumn("VTY8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column096)
            Me.column097 = New Global.System.Data.DataColumn("VTY9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column097)
            Me.column098 = New Global.System.Data.DataColumn("VTY10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column098)
            ' HD1 to HD10, ordinals 98 to 107.
            Me.column099 = New Global.System.Data.DataColumn("HD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column099)
            Me.column100 = New Global.System.Data.DataColumn("HD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column100)
            Me.column101 = New Global.System.Data.DataColumn("HD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column101)
            Me.column102 = New Global.System.Data.DataColumn("HD4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column102)
            Me.column103 = New Global.System.Data.DataColumn("HD5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column103)
            Me.column104 = New Global.System.Data.DataColumn("HD6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column104)
            Me.column105 = New Global.System.Data.DataColumn("HD7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column105)
            Me.column106 = New Global.System.Data.DataColumn("HD8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column106)
            Me.column107 = New Global.System.Data.DataColumn("HD9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column107)
            Me.column108 = New Global.System.Data.DataColumn("HD10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column108)
            ' CERT1 to CERT10, ordinals 108 to 117.
            Me.column109 = New Global.System.Data.DataColumn("CERT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column109)
            Me.column110 = New Global.System.Data.DataColumn("CERT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column110)
            Me.column111 = New Global.System.Data.DataColumn("CERT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column111)
            Me.column112 = New Global.System.Data.DataColumn("CERT4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column112)
            Me.column113 = New Global.System.Data.DataColumn("CERT5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column113)
            Me.column114 = New Global.System.Data.DataColumn("CERT6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column114)
            Me.column115 = New Global.System.Data.DataColumn("CERT7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column115)
            Me.column116 = New Global.System.Data.DataColumn("CERT8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column116)
            Me.column117 = New Global.System.Data.DataColumn("CERT9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column117)
            Me.column118 = New Global.System.Data.DataColumn("CERT10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column118)
            ' PRO1 to PRO10, ordinals 118 to 127.
            Me.column119 = New Global.System.Data.DataColumn("PRO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column119)
            Me.column120 = New Global.System.Data.DataColumn("PRO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column120)
            Me.column121 = New Global.System.Data.DataColumn("PRO3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column121)
            Me.column122 = New Global.System.Data.DataColumn("PRO4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column122)
            Me.column123 = New Global.System.Data.DataColumn("PRO5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column123)
            Me.column124 = New Global.System.Data.DataColumn("PRO6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column124)
            Me.column125 = New Global.System.Data.DataColumn("PRO7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column125)
            Me.column126 = New Global.System.Data.DataColumn("PRO8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column126)
            Me.column127 = New Global.System.Data.DataColumn("PRO9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column127)
            Me.column128 = New Global.System.Data.DataColumn("PRO10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column128)
            ' SS1 to SS10, ordinals 128 to 137.
            Me.column129 = New Global.System.Data.DataColumn("SS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column129)
            Me.column130 = New Global.System.Data.DataColumn("SS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column130)
            Me.column131 = New Global.System.Data.DataColumn("SS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column131)
            Me.column132 = New Global.System.Data.DataColumn("SS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column132)
            Me.column133 = New Global.System.Data.DataColumn("SS5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column133)
            Me.column134 = New Global.System.Data.DataColumn("SS6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column134)
            Me.column135 = New Global.System.Data.DataColumn("SS7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column135)
            Me.column136 = New Global.System.Data.DataColumn("SS8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column136)
            Me.column137 = New Global.System.Data.DataColumn("SS9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column137)
            Me.column138 = New Global.System.Data.DataColumn("SS10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column138)
            ' M1 to M8, ordinals 138 to 145, the last columns stored in numbered fields.
            Me.column139 = New Global.System.Data.DataColumn("M1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column139)
            Me.column140 = New Global.System.Data.DataColumn("M2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column140)
            Me.column141 = New Global.System.Data.DataColumn("M3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column141)
            Me.column142 = New Global.System.Data.DataColumn("M4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column142)
            Me.column143 = New Global.System.Data.DataColumn("M5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column143)
            Me.column144 = New Global.System.Data.DataColumn("M6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column144)
            Me.column145 = New Global.System.Data.DataColumn("M7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column145)
            Me.column146 = New Global.System.Data.DataColumn("M8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column146)
            ' M9 and M10 continue the M set at ordinals 146 and 147 but are kept in the named
            ' fields columnM9 and columnM10, the same fields InitVars binds.
            Me.columnM9 = New Global.System.Data.DataColumn("M9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM9)
            Me.columnM10 = New Global.System.Data.DataColumn("M10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM10)
            ' D1 to D10, ordinals 148 to 157.
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnD4 = New Global.System.Data.DataColumn("D4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD4)
            Me.columnD5 = New Global.System.Data.DataColumn("D5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD5)
            Me.columnD6 = New Global.System.Data.DataColumn("D6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD6)
            Me.columnD7 = New Global.System.Data.DataColumn("D7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD7)
            Me.columnD8 = New Global.System.Data.DataColumn("D8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD8)
            Me.columnD9 = New Global.System.Data.DataColumn("D9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD9)
            Me.columnD10 = New Global.System.Data.DataColumn("D10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD10)
            ' BCS1 to BCS10, ordinals 158 to 167.
            Me.columnBCS1 = New Global.System.Data.DataColumn("BCS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS1)
            Me.columnBCS2 = New Global.System.Data.DataColumn("BCS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS2)
            Me.columnBCS3 = New Global.System.Data.DataColumn("BCS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS3)
            Me.columnBCS4 = New Global.System.Data.DataColumn("BCS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS4)
            Me.columnBCS5 = New Global.System.Data.DataColumn("BCS5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS5)
            Me.columnBCS6 = New Global.System.Data.DataColumn("BCS6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS6)
            Me.columnBCS7 = New Global.System.Data.DataColumn("BCS7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS7)
            Me.columnBCS8 = New Global.System.Data.DataColumn("BCS8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS8)
            Me.columnBCS9 = New Global.System.Data.DataColumn("BCS9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS9)
            Me.columnBCS10 = New Global.System.Data.DataColumn("BCS10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCS10)
            ' RCS1 to RCS10, ordinals 168 to 177.
            Me.columnRCS1 = New Global.System.Data.DataColumn("RCS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS1)
            Me.columnRCS2 = New Global.System.Data.DataColumn("RCS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS2)
            Me.columnRCS3 = New Global.System.Data.DataColumn("RCS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS3)
            Me.columnRCS4 = New Global.System.Data.DataColumn("RCS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS4)
            Me.columnRCS5 = New Global.System.Data.DataColumn("RCS5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS5)
            Me.columnRCS6 = New Global.System.Data.DataColumn("RCS6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS6)
            Me.columnRCS7 = New Global.System.Data.DataColumn("RCS7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS7)
            Me.columnRCS8 = New Global.System.Data.DataColumn("RCS8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS8)
            Me.columnRCS9 = New Global.System.Data.DataColumn("RCS9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS9)
            Me.columnRCS10 = New Global.System.Data.DataColumn("RCS10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCS10)
            ' DT1CrackD, DT1RoastD, DT2CrackD and DT2RoastD end the table at ordinals 178 to 181.
            Me.columnDT1CrackD = New Global.System.Data.DataColumn("DT1CrackD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDT1CrackD)
            Me.columnDT1RoastD = New Global.System.Data.DataColumn("DT1RoastD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDT1RoastD)
            Me.columnDT2CrackD = New Global.System.Data.DataColumn("DT2CrackD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDT2CrackD)
            Me.columnDT2RoastD = New Global.System.Data.DataColumn("DT2RoastD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DT2RoastD is added last, at ordinal 181, so an empty table ends with 182 columns.
            MyBase.Columns.Add(Me.columnDT2RoastD)
        End Sub
        
    End Class
    
End Class
