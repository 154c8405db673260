Partial Public Class DSMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DTMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImBCPM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ImBCPMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '豆溫攻數' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ImBCPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.FirstStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '段下溫始溫' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.FirstStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCode(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.FirstEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '段下溫止溫' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.FirstEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCode(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecondStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SecondStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '二爆始溫' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SecondStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecondEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SecondEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '二爆止溫' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SecondEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstDiff() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.FirstDiffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '升溫爐溫一段差' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.FirstDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property SecondDiff() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.SecondDiffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '升溫爐溫二段差' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.SecondDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property RoRAvg() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RoRAvgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 'RoR平均值' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RoRAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property RoRMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.RoRModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 'RoR最常見值' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.RoRModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property ImColorSweet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ImColorSweetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '外觀評測' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ImColorSweetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property AgtronNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.AgtronNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '阿格壘編號' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.AgtronNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property AgtronName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.AgtronNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '阿格壘名稱' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.AgtronNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property AgtronAvg() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.AgtronAvgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '阿格壘A值' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.AgtronAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property AgtronMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.AgtronModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '阿格壘B值' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.AgtronModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property AgtronSD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.AgtronSDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '阿格壘Agtron SD' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.AgtronSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTime1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTime1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '上升的時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTime1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTime2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTime2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '下降的時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTime2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property ImRoast() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.ImRoastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '烘焙度' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.ImRoastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 'R的時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 'TP的時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeRC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeRC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '迴轉數上升時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeRC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeRC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeRC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '迴轉數下降時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeRC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '上升時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '下降時間' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeDiff1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeDiff1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '上升時間差' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeDiff1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeDiff2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeDiff2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 '下降時間差' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeDiff2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  
        Public Property DevTimeDiffR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTMain.DevTimeDiffR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("無法將 'R的時間差' 資料行中的值取至 String。", e)
                End Try
            End Get
            Set
                Me(Me.tableDTMain.DevTimeDiffR1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
