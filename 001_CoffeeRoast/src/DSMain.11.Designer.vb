Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_PRO4_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_PRO5_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_PRO6_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_PRO7_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_PRO8_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_PRO9_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_PRO10_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS1_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS2_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS3_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS4_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS5_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS6_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS7_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS8_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS9_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SS10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_SS10_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SS10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M1_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M2_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M3_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M4_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M5_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M6_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M7_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M8_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M9_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.M10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_M10_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.M10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.Coffee_Roast.My.Resources.Resources.ErrDTMain_D1_Nothing, e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
