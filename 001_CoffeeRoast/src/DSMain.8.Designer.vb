Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DevTimeDiffR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeDiffR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DevTimeDiffR2 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeDiffR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoRAvg1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RoRAvg1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column RoRAvg1 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RoRAvg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoRMode1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RoRMode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column RoRMode1 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RoRMode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ModifiedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Modified in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TurnPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.TurnPointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column TurnPoint in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.TurnPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndWeight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.EndWeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EndWeight in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.EndWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeightLossPCent() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.WeightLossPCentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column WeightLossPCent in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.WeightLossPCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeightLossKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.WeightLossKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column WeightLossKG in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.WeightLossKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgtronColour() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.AgtronColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column AgtronColour in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.AgtronColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BlendCupScore() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.BlendCupScoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column BlendCupScore in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.BlendCupScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend1 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend2 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend3 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend4 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend5 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend6 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend7 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend8 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend9 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blend10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.Blend10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Blend10 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.Blend10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KGS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.KGS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGS1 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.KGS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KGS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.KGS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGS2 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.KGS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KGS3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.KGS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGS3 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.KGS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KGS4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.KGS4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGS4 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.KGS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KGS5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.KGS5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGS5 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.KGS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KGS6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.KGS6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGS6 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.KGS6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KGS7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.KGS7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGS7 in table DTMain is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.KGS7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
