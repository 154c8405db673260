Option Strict Off
Option Explicit On

Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104426), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104538), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104650), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104762), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104874), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104986), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105098), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105210), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property D10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.D10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105322), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.D10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105436), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105552), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105668), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105784), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(105900), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106016), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106132), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106248), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106364), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCS10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BCS10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106480), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BCS10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106598), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106714), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106830), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(106946), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(107062), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(107178), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(107294), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(107410), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCS9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RCS9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(107526), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RCS9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
