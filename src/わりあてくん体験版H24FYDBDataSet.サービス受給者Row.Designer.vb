Option Strict Off
Option Explicit On

Partial Public Class わりあてくん体験版H24FYDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class サービス受給者Row
        Inherits Global.System.Data.DataRow
        
        Private tableサービス受給者 As サービス受給者DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サービス事業者 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.サービス事業者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 'サービス事業者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.サービス事業者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 実施年月 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.実施年月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '実施年月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.実施年月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護の種類 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護の種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護の種類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護の種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 公費負担者番号 As Integer
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.公費負担者番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '公費負担者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.公費負担者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 公費受給者番号 As Integer
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.公費受給者番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '公費受給者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.公費受給者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生年月日 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.生年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 性別 As Integer
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.性別Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '性別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.性別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護区分 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 変更後介護区分 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.変更後介護区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '変更後介護区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.変更後介護区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護区分変更日 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護区分変更日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護区分変更日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護区分変更日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 認定有効期間開始 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.認定有効期間開始Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '認定有効期間開始' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.認定有効期間開始Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 認定有効期間終了 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.認定有効期間終了Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '認定有効期間終了' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.認定有効期間終了Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅サービス業者番号 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.居宅サービス業者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '居宅サービス業者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.居宅サービス業者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅サービス業者事業所名 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.居宅サービス業者事業所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '居宅サービス業者事業所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.居宅サービス業者事業所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅サービス業者事業所所在地 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.居宅サービス業者事業所所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '居宅サービス業者事業所所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.居宅サービス業者事業所所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅サービス業者事業所連絡先 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.居宅サービス業者事業所連絡先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '居宅サービス業者事業所連絡先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.居宅サービス業者事業所連絡先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 担当者名 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.担当者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅サービス計画作成依頼届出月日 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.居宅サービス計画作成依頼届出月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '居宅サービス計画作成依頼届出月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.居宅サービス計画作成依頼届出月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護支援事業所 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護支援事業所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護支援事業所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護支援事業所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護支援事業所番号 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護支援事業所番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護支援事業所番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護支援事業所番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護支援事業所郵便番号 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護支援事業所郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護支援事業所郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護支援事業所郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護支援事業所所在地 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護支援事業所所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護支援事業所所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護支援事業所所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護支援事業所連絡先 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護支援事業所連絡先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護支援事業所連絡先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護支援事業所連絡先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 居宅介護支援事業者作成 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.居宅介護支援事業者作成Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '居宅介護支援事業者作成' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.居宅介護支援事業者作成Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 自己作成 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.自己作成Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '自己作成' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.自己作成Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 受給開始日 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.受給開始日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '受給開始日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.受給開始日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 受給中止日 As String
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.受給中止日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '受給中止日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.受給中止日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 非該当 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.非該当Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '非該当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.非該当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 介護保険施設 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.介護保険施設Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '介護保険施設' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.介護保険施設Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 医療機関入院 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.医療機関入院Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '医療機関入院' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.医療機関入院Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 死亡 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.死亡Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '死亡' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.死亡Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property その他 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.その他Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 'その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険給付率 As Single
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.保険給付率Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '保険給付率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.保険給付率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 公費給付有 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.公費給付有Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '公費給付有' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.公費給付有Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 公費給付無 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.公費給付無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '公費給付無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.公費給付無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 低所得者対策有 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.低所得者対策有Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '低所得者対策有' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.低所得者対策有Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 低所得者対策無 As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableサービス受給者.低所得者対策無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'サービス受給者' にある列 '低所得者対策無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableサービス受給者.低所得者対策無Column) = value
            End Set
        End Property
        
    End Class
    
End Class
