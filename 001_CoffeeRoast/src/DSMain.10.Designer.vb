Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainRow
        Inherits Global.System.Data.DataRow
        
        Private wTsnCRaX3b As DTMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY6() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.VTY6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(97982), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.VTY6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY7() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.VTY7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98098), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.VTY7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY8() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.VTY8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98214), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.VTY8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY9() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.VTY9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98330), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.VTY9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VTY10() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.VTY10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98446), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.VTY10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD1() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98564), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD2() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98678), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD3() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98792), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD4() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98906), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD5() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99020), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD6() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99134), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD7() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99248), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD8() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99362), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD9() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99476), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HD10() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.HD10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99590), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.HD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT1() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99706), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT2() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99824), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT3() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(99942), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT4() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100060), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT5() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100178), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT6() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100296), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT7() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100414), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT8() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100532), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT9() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100650), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CERT10() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.CERT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100768), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.CERT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO1() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.PRO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(100888), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.PRO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO2() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.PRO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(101004), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.PRO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRO3() As String
            Get
                Try 
                    Return CType(Me(Me.wTsnCRaX3b.PRO3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(101120), e)
                End Try
            End Get
            Set
                Me(Me.wTsnCRaX3b.PRO3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
