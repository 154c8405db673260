Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.VTY6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(97982), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.VTY6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.VTY7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98098), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.VTY7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.VTY8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98214), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.VTY8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.VTY9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98330), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.VTY9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.VTY10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98446), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.VTY10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98564), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98678), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98792), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98906), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99020), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99134), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99248), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99362), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99476), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.HD10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99590), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.HD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99706), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99824), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99942), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100060), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100178), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100296), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100414), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100532), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100650), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.CERT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100768), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.CERT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100888), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(101004), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.PRO3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(101120), e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.PRO3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
