Partial Public Class わりあてくん体験版H24FYDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class サービス受給者DataTable
        Inherits Global.System.Data.TypedTableBase(Of サービス受給者Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 利用日日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column利用日日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 依頼元Column() As Global.System.Data.DataColumn
            Get
                Return Me.column依頼元
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サービス事業者Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサービス事業者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実施年月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実施年月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護の種類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護の種類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 公費負担者番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公費負担者番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 公費受給者番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公費受給者番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 生年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 性別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column性別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変更後介護区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変更後介護区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護区分変更日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護区分変更日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 認定有効期間開始Column() As Global.System.Data.DataColumn
            Get
                Return Me.column認定有効期間開始
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 認定有効期間終了Column() As Global.System.Data.DataColumn
            Get
                Return Me.column認定有効期間終了
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅サービス業者番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅サービス業者番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅サービス業者事業所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅サービス業者事業所名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅サービス業者事業所所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅サービス業者事業所所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅サービス業者事業所連絡先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅サービス業者事業所連絡先
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅サービス計画作成依頼届出月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅サービス計画作成依頼届出月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護支援事業所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護支援事業所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護支援事業所番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護支援事業所番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護支援事業所郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護支援事業所郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護支援事業所所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護支援事業所所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護支援事業所連絡先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護支援事業所連絡先
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅介護支援事業者作成Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅介護支援事業者作成
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 自己作成Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自己作成
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 受給開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column受給開始日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 受給中止日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column受給中止日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 非該当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column非該当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険施設Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険施設
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 医療機関入院Column() As Global.System.Data.DataColumn
            Get
                Return Me.column医療機関入院
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 死亡Column() As Global.System.Data.DataColumn
            Get
                Return Me.column死亡
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property その他Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 保険給付率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保険給付率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 公費給付有Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公費給付有
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 公費給付無Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公費給付無
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 低所得者対策有Column() As Global.System.Data.DataColumn
            Get
                Return Me.column低所得者対策有
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 低所得者対策無Column() As Global.System.Data.DataColumn
            Get
                Return Me.column低所得者対策無
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 前月までの短期入所利用日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前月までの短期入所利用日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日付Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日付
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 公費日数の割合Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公費日数の割合
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 級地区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column級地区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サービス識別Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサービス識別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 認定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column認定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 変更後認定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変更後認定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As サービス受給者Row
            Get
                Return CType(Me.Rows(index),サービス受給者Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス受給者RowChanging As サービス受給者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス受給者RowChanged As サービス受給者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス受給者RowDeleting As サービス受給者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event サービス受給者RowDeleted As サービス受給者RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addサービス受給者Row(ByVal row As サービス受給者Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addサービス受給者Row(ByVal 整理番号 As Integer, ByVal 保険者番号 As Integer, ByVal 保険者名 As String, ByVal 被保険者番号 As Integer, ByVal 被保険者類別第1号 As String, ByVal 被保険者類別第2号 As String, ByVal 被保険者類別第3号 As String, ByVal よみ As String, ByVal 氏名 As String, ByVal 種類 As Integer, ByVal サービス内容 As String, ByVal 開始 As String, ByVal 終了 As String, ByVal 要介護区分 As String, ByVal 郵便番号 As String, ByVal 住所 As String, ByVal 連絡先 As String, ByVal 利用日月 As Boolean, ByVal 利用日火 As Boolean, ByVal 利用日水 As Boolean, ByVal 利用日木 As Boolean, ByVal 利用日金 As Boolean, ByVal 利用日土 As Boolean, ByVal 利用日日 As Boolean, ByVal 依頼元 As String, ByVal サービス事業者 As String, ByVal 実施年月 As String, ByVal 介護の種類 As String, ByVal 公費負担者番号 As Integer, ByVal 公費受給者番号 As Integer, ByVal 生年月日 As String, ByVal 性別 As Integer, ByVal 介護区分 As String, ByVal 変更後介護区分 As String, ByVal 介護区分変更日 As String, ByVal 認定有効期間開始 As String, ByVal 認定有効期間終了 As String, ByVal 居宅サービス業者番号 As String, ByVal 居宅サービス業者事業所名 As String, ByVal 居宅サービス業者事業所所在地 As String, ByVal 居宅サービス業者事業所連絡先 As String, ByVal 担当者名 As String, ByVal 居宅サービス計画作成依頼届出月日 As String, ByVal 介護支援事業所 As String, ByVal 介護支援事業所番号 As String, ByVal 介護支援事業所郵便番号 As String, ByVal 介護支援事業所所在地 As String, ByVal 介護支援事業所連絡先 As String, ByVal 居宅介護支援事業者作成 As Boolean, ByVal 自己作成 As Boolean, ByVal 受給開始日 As String, ByVal 受給中止日 As String, ByVal 非該当 As Boolean, ByVal 介護保険施設 As Boolean, ByVal 医療機関入院 As Boolean, ByVal 死亡 As Boolean, ByVal その他 As Boolean, ByVal 保険給付率 As Single, ByVal 公費給付有 As Boolean, ByVal 公費給付無 As Boolean, ByVal 低所得者対策有 As Boolean, ByVal 低所得者対策無 As Boolean, ByVal 前月までの短期入所利用日数 As String, ByVal 日付 As Date, ByVal 公費日数の割合 As Double, ByVal 級地区分 As String, ByVal サービス識別 As String, ByVal 表示 As Boolean, ByVal 認定 As String, ByVal 変更後認定 As String) As サービス受給者Row
            Dim rowサービス受給者Row As サービス受給者Row = CType(Me.NewRow,サービス受給者Row)
            Dim columnValuesArray() As Object = New Object() {整理番号, 保険者番号, 保険者名, 被保険者番号, 被保険者類別第1号, 被保険者類別第2号, 被保険者類別第3号, よみ, 氏名, 種類, サービス内容, 開始, 終了, 要介護区分, 郵便番号, 住所, 連絡先, 利用日月, 利用日火, 利用日水, 利用日木, 利用日金, 利用日土, 利用日日, 依頼元, サービス事業者, 実施年月, 介護の種類, 公費負担者番号, 公費受給者番号, 生年月日, 性別, 介護区分, 変更後介護区分, 介護区分変更日, 認定有効期間開始, 認定有効期間終了, 居宅サービス業者番号, 居宅サービス業者事業所名, 居宅サービス業者事業所所在地, 居宅サービス業者事業所連絡先, 担当者名, 居宅サービス計画作成依頼届出月日, 介護支援事業所, 介護支援事業所番号, 介護支援事業所郵便番号, 介護支援事業所所在地, 介護支援事業所連絡先, 居宅介護支援事業者作成, 自己作成, 受給開始日, 受給中止日, 非該当, 介護保険施設, 医療機関入院, 死亡, その他, 保険給付率, 公費給付有, 公費給付無, 低所得者対策有, 低所得者対策無, 前月までの短期入所利用日数, 日付, 公費日数の割合, 級地区分, サービス識別, 表示, 認定, 変更後認定}
            rowサービス受給者Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowサービス受給者Row)
            Return rowサービス受給者Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As サービス受給者DataTable = CType(MyBase.Clone,サービス受給者DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New サービス受給者DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column整理番号 = MyBase.Columns("整理番号")
            Me.column保険者番号 = MyBase.Columns("保険者番号")
            Me.column保険者名 = MyBase.Columns("保険者名")
            Me.column被保険者番号 = MyBase.Columns("被保険者番号")
            Me.column被保険者類別第1号 = MyBase.Columns("被保険者類別第1号")
            Me.column被保険者類別第2号 = MyBase.Columns("被保険者類別第2号")
            Me.column被保険者類別第3号 = MyBase.Columns("被保険者類別第3号")
            Me.columnよみ = MyBase.Columns("よみ")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column種類 = MyBase.Columns("種類")
            Me.columnサービス内容 = MyBase.Columns("サービス内容")
            Me.column開始 = MyBase.Columns("開始")
            Me.column終了 = MyBase.Columns("終了")
            Me.column要介護区分 = MyBase.Columns("要介護区分")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所 = MyBase.Columns("住所")
            Me.column連絡先 = MyBase.Columns("連絡先")
            Me.column利用日月 = MyBase.Columns("利用日月")
            Me.column利用日火 = MyBase.Columns("利用日火")
            Me.column利用日水 = MyBase.Columns("利用日水")
            Me.column利用日木 = MyBase.Columns("利用日木")
            Me.column利用日金 = MyBase.Columns("利用日金")
            Me.column利用日土 = MyBase.Columns("利用日土")
            Me.column利用日日 = MyBase.Columns("利用日日")
            Me.column依頼元 = MyBase.Columns("依頼元")
            Me.columnサービス事業者 = MyBase.Columns("サービス事業者")
            Me.column実施年月 = MyBase.Columns("実施年月")
            Me.column介護の種類 = MyBase.Columns("介護の種類")
            Me.column公費負担者番号 = MyBase.Columns("公費負担者番号")
            Me.column公費受給者番号 = MyBase.Columns("公費受給者番号")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column性別 = MyBase.Columns("性別")
            Me.column介護区分 = MyBase.Columns("介護区分")
            Me.column変更後介護区分 = MyBase.Columns("変更後介護区分")
            Me.column介護区分変更日 = MyBase.Columns("介護区分変更日")
            Me.column認定有効期間開始 = MyBase.Columns("認定有効期間開始")
            Me.column認定有効期間終了 = MyBase.Columns("認定有効期間終了")
            Me.column居宅サービス業者番号 = MyBase.Columns("居宅サービス業者番号")
            Me.column居宅サービス業者事業所名 = MyBase.Columns("居宅サービス業者事業所名")
            Me.column居宅サービス業者事業所所在地 = MyBase.Columns("居宅サービス業者事業所所在地")
            Me.column居宅サービス業者事業所連絡先 = MyBase.Columns("居宅サービス業者事業所連絡先")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column居宅サービス計画作成依頼届出月日 = MyBase.Columns("居宅サービス計画作成依頼届出月日")
            Me.column介護支援事業所 = MyBase.Columns("介護支援事業所")
            Me.column介護支援事業所番号 = MyBase.Columns("介護支援事業所番号")
            Me.column介護支援事業所郵便番号 = MyBase.Columns("介護支援事業所郵便番号")
            Me.column介護支援事業所所在地 = MyBase.Columns("介護支援事業所所在地")
            Me.column介護支援事業所連絡先 = MyBase.Columns("介護支援事業所連絡先")
            Me.column居宅介護支援事業者作成 = MyBase.Columns("居宅介護支援事業者作成")
            Me.column自己作成 = MyBase.Columns("自己作成")
            Me.column受給開始日 = MyBase.Columns("受給開始日")
            Me.column受給中止日 = MyBase.Columns("受給中止日")
            Me.column非該当 = MyBase.Columns("非該当")
            Me.column介護保険施設 = MyBase.Columns("介護保険施設")
            Me.column医療機関入院 = MyBase.Columns("医療機関入院")
            Me.column死亡 = MyBase.Columns("死亡")
            Me.columnその他 = MyBase.Columns("その他")
            Me.column保険給付率 = MyBase.Columns("保険給付率")
            Me.column公費給付有 = MyBase.Columns("公費給付有")
            Me.column公費給付無 = MyBase.Columns("公費給付無")
            Me.column低所得者対策有 = MyBase.Columns("低所得者対策有")
            Me.column低所得者対策無 = MyBase.Columns("低所得者対策無")
            Me.column前月までの短期入所利用日数 = MyBase.Columns("前月までの短期入所利用日数")
            Me.column日付 = MyBase.Columns("日付")
            Me.column公費日数の割合 = MyBase.Columns("公費日数の割合")
            Me.column級地区分 = MyBase.Columns("級地区分")
            Me.columnサービス識別 = MyBase.Columns("サービス識別")
            Me.column表示 = MyBase.Columns("表示")
            Me.column認定 = MyBase.Columns("認定")
            Me.column変更後認定 = MyBase.Columns("変更後認定")
        End Sub
        
    End Class
    
End Class
