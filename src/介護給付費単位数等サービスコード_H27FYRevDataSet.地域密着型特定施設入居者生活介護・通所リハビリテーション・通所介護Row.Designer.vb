Partial Public Class 介護給付費単位数等サービスコード_H27FYRevDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _地域密着型特定施設入居者生活介護_短期利用以外_Row
        Inherits Global.System.Data.DataRow
        
        Private _table地域密着型特定施設入居者生活介護_短期利用以外_ As _地域密着型特定施設入居者生活介護_短期利用以外_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス内容略称() As String
            Get
                Try 
                    Return CType(Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.サービス内容略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '地域密着型特定施設入居者生活介護(短期利用以外)' にある列 'サービス内容略称'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.サービス内容略称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定項目() As String
            Get
                Try 
                    Return CType(Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '地域密着型特定施設入居者生活介護(短期利用以外)' にある列 '算定項目' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 合成_単位数() As Double
            Get
                Try 
                    Return CType(Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.合成_単位数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '地域密着型特定施設入居者生活介護(短期利用以外)' にある列 '合成 単位数' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.合成_単位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定_単位() As String
            Get
                Try 
                    Return CType(Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定_単位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '地域密着型特定施設入居者生活介護(短期利用以外)' にある列 '算定 単位' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定_単位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護の種類() As String
            Get
                Try 
                    Return CType(Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.介護の種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '地域密着型特定施設入居者生活介護(短期利用以外)' にある列 '介護の種類' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.介護の種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsサービスコードNull() As Boolean
            Return Me.IsNull(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.サービスコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetサービスコードNull()
            Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.サービスコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサービス内容略称Null() As Boolean
            Return Me.IsNull(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.サービス内容略称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサービス内容略称Null()
            Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.サービス内容略称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定項目Null() As Boolean
            Return Me.IsNull(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定項目Null()
            Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is合成_単位数Null() As Boolean
            Return Me.IsNull(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.合成_単位数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set合成_単位数Null()
            Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.合成_単位数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定_単位Null() As Boolean
            Return Me.IsNull(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定_単位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定_単位Null()
            Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.算定_単位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is介護の種類Null() As Boolean
            Return Me.IsNull(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.介護の種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護の種類Null()
            Me(Me._table地域密着型特定施設入居者生活介護_短期利用以外_.介護の種類Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 通所リハビリテーションRow
        Inherits Global.System.Data.DataRow
        
        Private table通所リハビリテーション As 通所リハビリテーションDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table通所リハビリテーション = CType(Me.Table,通所リハビリテーションDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービスコード() As String
            Get
                Try 
                    Return CType(Me(Me.table通所リハビリテーション.サービスコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所リハビリテーション' にある列 'サービスコード' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.table通所リハビリテーション.サービスコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス内容略称() As String
            Get
                Try 
                    Return CType(Me(Me.table通所リハビリテーション.サービス内容略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所リハビリテーション' にある列 'サービス内容略称' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.table通所リハビリテーション.サービス内容略称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定項目() As String
            Get
                Try 
                    Return CType(Me(Me.table通所リハビリテーション.算定項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所リハビリテーション' にある列 '算定項目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table通所リハビリテーション.算定項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 合成単位数() As Double
            Get
                Try 
                    Return CType(Me(Me.table通所リハビリテーション.合成単位数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所リハビリテーション' にある列 '合成単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table通所リハビリテーション.合成単位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定単位() As String
            Get
                Try 
                    Return CType(Me(Me.table通所リハビリテーション.算定単位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所リハビリテーション' にある列 '算定単位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table通所リハビリテーション.算定単位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護の種類() As String
            Get
                Try 
                    Return CType(Me(Me.table通所リハビリテーション.介護の種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所リハビリテーション' にある列 '介護の種類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table通所リハビリテーション.介護の種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsサービスコードNull() As Boolean
            Return Me.IsNull(Me.table通所リハビリテーション.サービスコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetサービスコードNull()
            Me(Me.table通所リハビリテーション.サービスコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサービス内容略称Null() As Boolean
            Return Me.IsNull(Me.table通所リハビリテーション.サービス内容略称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサービス内容略称Null()
            Me(Me.table通所リハビリテーション.サービス内容略称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定項目Null() As Boolean
            Return Me.IsNull(Me.table通所リハビリテーション.算定項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定項目Null()
            Me(Me.table通所リハビリテーション.算定項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is合成単位数Null() As Boolean
            Return Me.IsNull(Me.table通所リハビリテーション.合成単位数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set合成単位数Null()
            Me(Me.table通所リハビリテーション.合成単位数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定単位Null() As Boolean
            Return Me.IsNull(Me.table通所リハビリテーション.算定単位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定単位Null()
            Me(Me.table通所リハビリテーション.算定単位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is介護の種類Null() As Boolean
            Return Me.IsNull(Me.table通所リハビリテーション.介護の種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護の種類Null()
            Me(Me.table通所リハビリテーション.介護の種類Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _通所介護_1_Row
        Inherits Global.System.Data.DataRow
        
        Private _table通所介護_1_ As _通所介護_1_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table通所介護_1_ = CType(Me.Table,_通所介護_1_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービスコード() As String
            Get
                Try 
                    Return CType(Me(Me._table通所介護_1_.サービスコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(1)' にある列 'サービスコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_1_.サービスコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス内容略称() As String
            Get
                Try 
                    Return CType(Me(Me._table通所介護_1_.サービス内容略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(1)' にある列 'サービス内容略称' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_1_.サービス内容略称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定項目() As String
            Get
                Try 
                    Return CType(Me(Me._table通所介護_1_.算定項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(1)' にある列 '算定項目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_1_.算定項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 合成_単位数() As Double
            Get
                Try 
                    Return CType(Me(Me._table通所介護_1_.合成_単位数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(1)' にある列 '合成 単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_1_.合成_単位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定_単位() As String
            Get
                Try 
                    Return CType(Me(Me._table通所介護_1_.算定_単位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(1)' にある列 '算定 単位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_1_.算定_単位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護の種類() As String
            Get
                Try 
                    Return CType(Me(Me._table通所介護_1_.介護の種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(1)' にある列 '介護の種類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_1_.介護の種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsサービスコードNull() As Boolean
            Return Me.IsNull(Me._table通所介護_1_.サービスコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetサービスコードNull()
            Me(Me._table通所介護_1_.サービスコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサービス内容略称Null() As Boolean
            Return Me.IsNull(Me._table通所介護_1_.サービス内容略称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサービス内容略称Null()
            Me(Me._table通所介護_1_.サービス内容略称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定項目Null() As Boolean
            Return Me.IsNull(Me._table通所介護_1_.算定項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定項目Null()
            Me(Me._table通所介護_1_.算定項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is合成_単位数Null() As Boolean
            Return Me.IsNull(Me._table通所介護_1_.合成_単位数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set合成_単位数Null()
            Me(Me._table通所介護_1_.合成_単位数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定_単位Null() As Boolean
            Return Me.IsNull(Me._table通所介護_1_.算定_単位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定_単位Null()
            Me(Me._table通所介護_1_.算定_単位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is介護の種類Null() As Boolean
            Return Me.IsNull(Me._table通所介護_1_.介護の種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護の種類Null()
            Me(Me._table通所介護_1_.介護の種類Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _通所介護_2_Row
        Inherits Global.System.Data.DataRow
        
        Private _table通所介護_2_ As _通所介護_2_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table通所介護_2_ = CType(Me.Table,_通所介護_2_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービスコード() As String
            Get
                Try 
                    Return CType(Me(Me._table通所介護_2_.サービスコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(2)' にある列 'サービスコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_2_.サービスコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス内容略称() As String
            Get
                Try 
                    Return CType(Me(Me._table通所介護_2_.サービス内容略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '通所介護(2)' にある列 'サービス内容略称' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._table通所介護_2_.サービス内容略称Column) = value
            End Set
        End Property
    End Class
    
End Class
