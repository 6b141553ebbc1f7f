Option Strict Off
Option Explicit On

Partial Public Class 介護給付費単位数等サービスコード_H27FYRevDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 介護予防支援Row
        Inherits Global.System.Data.DataRow
        
        Private table介護予防支援 As 介護予防支援DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is介護の種類Null() As Boolean
            Return Me.IsNull(Me.table介護予防支援.介護の種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護の種類Null()
            Me(Me.table介護予防支援.介護の種類Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _介護予防小規模多機能型居宅介護_短期利用_Row
        Inherits Global.System.Data.DataRow
        
        Private _table介護予防小規模多機能型居宅介護_短期利用_ As _介護予防小規模多機能型居宅介護_短期利用_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table介護予防小規模多機能型居宅介護_短期利用_ = CType(Me.Table,_介護予防小規模多機能型居宅介護_短期利用_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービスコード() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービスコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用)' にある列 'サービスコード' の値" &  _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービスコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス内容略称() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービス内容略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用)' にある列 'サービス内容略称' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービス内容略称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定項目() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用)' にある列 '算定項目' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 合成_単位数() As Double
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.合成_単位数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用)' にある列 '合成 単位数' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.合成_単位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定_単位() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定_単位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用)' にある列 '算定 単位' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定_単位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護の種類() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.介護の種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用)' にある列 '介護の種類' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.介護の種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsサービスコードNull() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービスコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetサービスコードNull()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービスコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサービス内容略称Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービス内容略称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサービス内容略称Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.サービス内容略称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定項目Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定項目Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is合成_単位数Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用_.合成_単位数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set合成_単位数Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.合成_単位数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定_単位Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定_単位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定_単位Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.算定_単位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is介護の種類Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用_.介護の種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護の種類Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用_.介護の種類Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _介護予防小規模多機能型居宅介護_短期利用以外_Row
        Inherits Global.System.Data.DataRow
        
        Private _table介護予防小規模多機能型居宅介護_短期利用以外_ As _介護予防小規模多機能型居宅介護_短期利用以外_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table介護予防小規模多機能型居宅介護_短期利用以外_ = CType(Me.Table,_介護予防小規模多機能型居宅介護_短期利用以外_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービスコード() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービスコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用以外)' にある列 'サービスコード' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービスコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス内容略称() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービス内容略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用以外)' にある列 'サービス内容略称' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービス内容略称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定項目() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用以外)' にある列 '算定項目' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 合成_単位数() As Double
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.合成_単位数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用以外)' にある列 '合成 単位数' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.合成_単位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定_単位() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定_単位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用以外)' にある列 '算定 単位' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定_単位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護の種類() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.介護の種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防小規模多機能型居宅介護(短期利用以外)' にある列 '介護の種類' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.介護の種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsサービスコードNull() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービスコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetサービスコードNull()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービスコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサービス内容略称Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービス内容略称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサービス内容略称Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.サービス内容略称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定項目Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定項目Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is合成_単位数Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.合成_単位数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set合成_単位数Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.合成_単位数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定_単位Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定_単位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定_単位Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.算定_単位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is介護の種類Null() As Boolean
            Return Me.IsNull(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.介護の種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set介護の種類Null()
            Me(Me._table介護予防小規模多機能型居宅介護_短期利用以外_.介護の種類Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _介護予防短期入所生活介護_1_Row
        Inherits Global.System.Data.DataRow
        
        Private _table介護予防短期入所生活介護_1_ As _介護予防短期入所生活介護_1_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table介護予防短期入所生活介護_1_ = CType(Me.Table,_介護予防短期入所生活介護_1_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービスコード() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防短期入所生活介護_1_.サービスコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防短期入所生活介護(1)' にある列 'サービスコード' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防短期入所生活介護_1_.サービスコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス内容略称() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防短期入所生活介護_1_.サービス内容略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防短期入所生活介護(1)' にある列 'サービス内容略称' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防短期入所生活介護_1_.サービス内容略称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定項目() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防短期入所生活介護_1_.算定項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防短期入所生活介護(1)' にある列 '算定項目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防短期入所生活介護_1_.算定項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 合成_単位数() As Double
            Get
                Try 
                    Return CType(Me(Me._table介護予防短期入所生活介護_1_.合成_単位数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防短期入所生活介護(1)' にある列 '合成 単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防短期入所生活介護_1_.合成_単位数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 算定_単位() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防短期入所生活介護_1_.算定_単位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防短期入所生活介護(1)' にある列 '算定 単位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防短期入所生活介護_1_.算定_単位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護の種類() As String
            Get
                Try 
                    Return CType(Me(Me._table介護予防短期入所生活介護_1_.介護の種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '介護予防短期入所生活介護(1)' にある列 '介護の種類' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._table介護予防短期入所生活介護_1_.介護の種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsサービスコードNull() As Boolean
            Return Me.IsNull(Me._table介護予防短期入所生活介護_1_.サービスコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetサービスコードNull()
            Me(Me._table介護予防短期入所生活介護_1_.サービスコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサービス内容略称Null() As Boolean
            Return Me.IsNull(Me._table介護予防短期入所生活介護_1_.サービス内容略称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサービス内容略称Null()
            Me(Me._table介護予防短期入所生活介護_1_.サービス内容略称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is算定項目Null() As Boolean
            Return Me.IsNull(Me._table介護予防短期入所生活介護_1_.算定項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set算定項目Null()
            Me(Me._table介護予防短期入所生活介護_1_.算定項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is合成_単位数Null() As Boolean
            Return Me.IsNull(Me._table介護予防短期入所生活介護_1_.合成_単位数Column)
        End Function
        
    End Class
    
End Class
