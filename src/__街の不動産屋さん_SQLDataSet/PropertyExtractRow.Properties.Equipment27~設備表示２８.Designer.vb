Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment27() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment27Check() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２７チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２７チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment28() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment28Check() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２８チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２８チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment29() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment29Check() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２９チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２９チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment30() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備３０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment30Check() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備３０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備３０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備３０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay1() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay2() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay4() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay5() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay6() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay7() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay8() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay9() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay10() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay11() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay12() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay13() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay14() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay15() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay16() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay17() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay18() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay19() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay20() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay21() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay22() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay23() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentDisplay24() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２５() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２６() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２７() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２８() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２８Column) = value
            End Set
        End Property
        
    End Class
    
End Class
