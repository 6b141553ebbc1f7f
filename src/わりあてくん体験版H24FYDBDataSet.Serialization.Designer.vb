Partial Public Class わりあてくん体験版H24FYDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Login")) Is Nothing) Then
                Me.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("Switchboard Items")) Is Nothing) Then
                Me.Tables.Add(New Switchboard_ItemsDataTable(ds.Tables("Switchboard Items")))
            End If
            If (Not (ds.Tables("ZIPJIS")) Is Nothing) Then
                Me.Tables.Add(New ZIPJISDataTable(ds.Tables("ZIPJIS")))
            End If
            If (Not (ds.Tables("zstblDeleteOrder")) Is Nothing) Then
                Me.Tables.Add(New zstblDeleteOrderDataTable(ds.Tables("zstblDeleteOrder")))
            End If
            If (Not (ds.Tables("zstblPreloadForms")) Is Nothing) Then
                Me.Tables.Add(New zstblPreloadFormsDataTable(ds.Tables("zstblPreloadForms")))
            End If
            If (Not (ds.Tables("サービス実施者")) Is Nothing) Then
                Me.Tables.Add(New サービス実施者DataTable(ds.Tables("サービス実施者")))
            End If
            If (Not (ds.Tables("サービス受給者")) Is Nothing) Then
                Me.Tables.Add(New サービス受給者DataTable(ds.Tables("サービス受給者")))
            End If
            If (Not (ds.Tables("サービス提供事業者")) Is Nothing) Then
                Me.Tables.Add(New サービス提供事業者DataTable(ds.Tables("サービス提供事業者")))
            End If
            If (Not (ds.Tables("メールアドレス")) Is Nothing) Then
                Me.Tables.Add(New メールアドレスDataTable(ds.Tables("メールアドレス")))
            End If
            If (Not (ds.Tables("介護給付費単位数サービスコード")) Is Nothing) Then
                Me.Tables.Add(New 介護給付費単位数サービスコードDataTable(ds.Tables("介護給付費単位数サービスコード")))
            End If
            If (Not (ds.Tables("介護区分")) Is Nothing) Then
                Me.Tables.Add(New 介護区分DataTable(ds.Tables("介護区分")))
            End If
            If (Not (ds.Tables("割当表")) Is Nothing) Then
                Me.Tables.Add(New 割当表DataTable(ds.Tables("割当表")))
            End If
            If (Not (ds.Tables("居宅介護支援事業所")) Is Nothing) Then
                Me.Tables.Add(New 居宅介護支援事業所DataTable(ds.Tables("居宅介護支援事業所")))
            End If
            If (Not (ds.Tables("資格")) Is Nothing) Then
                Me.Tables.Add(New 資格DataTable(ds.Tables("資格")))
            End If
            If (Not (ds.Tables("事業区分")) Is Nothing) Then
                Me.Tables.Add(New 事業区分DataTable(ds.Tables("事業区分")))
            End If
            If (Not (ds.Tables("時間帯開始")) Is Nothing) Then
                Me.Tables.Add(New 時間帯開始DataTable(ds.Tables("時間帯開始")))
            End If
            If (Not (ds.Tables("時間帯終了")) Is Nothing) Then
                Me.Tables.Add(New 時間帯終了DataTable(ds.Tables("時間帯終了")))
            End If
            If (Not (ds.Tables("実施年月")) Is Nothing) Then
                Me.Tables.Add(New 実施年月DataTable(ds.Tables("実施年月")))
            End If
            If (Not (ds.Tables("昭和年号")) Is Nothing) Then
                Me.Tables.Add(New 昭和年号DataTable(ds.Tables("昭和年号")))
            End If
            If (Not (ds.Tables("大正年号")) Is Nothing) Then
                Me.Tables.Add(New 大正年号DataTable(ds.Tables("大正年号")))
            End If
            If (Not (ds.Tables("編集対象")) Is Nothing) Then
                Me.Tables.Add(New 編集対象DataTable(ds.Tables("編集対象")))
            End If
            If (Not (ds.Tables("明治年号")) Is Nothing) Then
                Me.Tables.Add(New 明治年号DataTable(ds.Tables("明治年号")))
            End If
            If (Not (ds.Tables("郵便番号")) Is Nothing) Then
                Me.Tables.Add(New 郵便番号DataTable(ds.Tables("郵便番号")))
            End If
            If (Not (ds.Tables("利用日")) Is Nothing) Then
                Me.Tables.Add(New 利用日DataTable(ds.Tables("利用日")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLogin = CType(Me.Tables("Login"),LoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogin) Is Nothing) Then
                Me.tableLogin.InitVars
            End If
        End If
        Me.tableSwitchboard_Items = CType(Me.Tables("Switchboard Items"),Switchboard_ItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSwitchboard_Items) Is Nothing) Then
                Me.tableSwitchboard_Items.InitVars
            End If
        End If
        Me.tableZIPJIS = CType(Me.Tables("ZIPJIS"),ZIPJISDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZIPJIS) Is Nothing) Then
                Me.tableZIPJIS.InitVars
            End If
        End If
        Me.tablezstblDeleteOrder = CType(Me.Tables("zstblDeleteOrder"),zstblDeleteOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezstblDeleteOrder) Is Nothing) Then
                Me.tablezstblDeleteOrder.InitVars
            End If
        End If
        Me.tablezstblPreloadForms = CType(Me.Tables("zstblPreloadForms"),zstblPreloadFormsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezstblPreloadForms) Is Nothing) Then
                Me.tablezstblPreloadForms.InitVars
            End If
        End If
        Me.tableサービス実施者 = CType(Me.Tables("サービス実施者"),サービス実施者DataTable)
        If (initTable = true) Then
            If (Not (Me.tableサービス実施者) Is Nothing) Then
                Me.tableサービス実施者.InitVars
            End If
        End If
        Me.tableサービス受給者 = CType(Me.Tables("サービス受給者"),サービス受給者DataTable)
        If (initTable = true) Then
            If (Not (Me.tableサービス受給者) Is Nothing) Then
                Me.tableサービス受給者.InitVars
            End If
        End If
        Me.tableサービス提供事業者 = CType(Me.Tables("サービス提供事業者"),サービス提供事業者DataTable)
        If (initTable = true) Then
            If (Not (Me.tableサービス提供事業者) Is Nothing) Then
                Me.tableサービス提供事業者.InitVars
            End If
        End If
        Me.tableメールアドレス = CType(Me.Tables("メールアドレス"),メールアドレスDataTable)
        If (initTable = true) Then
            If (Not (Me.tableメールアドレス) Is Nothing) Then
                Me.tableメールアドレス.InitVars
            End If
        End If
        Me.table介護給付費単位数サービスコード = CType(Me.Tables("介護給付費単位数サービスコード"),介護給付費単位数サービスコードDataTable)
        If (initTable = true) Then
            If (Not (Me.table介護給付費単位数サービスコード) Is Nothing) Then
                Me.table介護給付費単位数サービスコード.InitVars
            End If
        End If
        Me.table介護区分 = CType(Me.Tables("介護区分"),介護区分DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護区分) Is Nothing) Then
                Me.table介護区分.InitVars
            End If
        End If
        Me.table割当表 = CType(Me.Tables("割当表"),割当表DataTable)
        If (initTable = true) Then
            If (Not (Me.table割当表) Is Nothing) Then
                Me.table割当表.InitVars
            End If
        End If
        Me.table居宅介護支援事業所 = CType(Me.Tables("居宅介護支援事業所"),居宅介護支援事業所DataTable)
        If (initTable = true) Then
            If (Not (Me.table居宅介護支援事業所) Is Nothing) Then
                Me.table居宅介護支援事業所.InitVars
            End If
        End If
        Me.table資格 = CType(Me.Tables("資格"),資格DataTable)
        If (initTable = true) Then
            If (Not (Me.table資格) Is Nothing) Then
                Me.table資格.InitVars
            End If
        End If
        Me.table事業区分 = CType(Me.Tables("事業区分"),事業区分DataTable)
        If (initTable = true) Then
            If (Not (Me.table事業区分) Is Nothing) Then
                Me.table事業区分.InitVars
            End If
        End If
        Me.table時間帯開始 = CType(Me.Tables("時間帯開始"),時間帯開始DataTable)
        If (initTable = true) Then
            If (Not (Me.table時間帯開始) Is Nothing) Then
                Me.table時間帯開始.InitVars
            End If
        End If
        Me.table時間帯終了 = CType(Me.Tables("時間帯終了"),時間帯終了DataTable)
        If (initTable = true) Then
            If (Not (Me.table時間帯終了) Is Nothing) Then
                Me.table時間帯終了.InitVars
            End If
        End If
        Me.table実施年月 = CType(Me.Tables("実施年月"),実施年月DataTable)
        If (initTable = true) Then
            If (Not (Me.table実施年月) Is Nothing) Then
                Me.table実施年月.InitVars
            End If
        End If
        Me.table昭和年号 = CType(Me.Tables("昭和年号"),昭和年号DataTable)
        If (initTable = true) Then
            If (Not (Me.table昭和年号) Is Nothing) Then
                Me.table昭和年号.InitVars
            End If
        End If
        Me.table大正年号 = CType(Me.Tables("大正年号"),大正年号DataTable)
        If (initTable = true) Then
            If (Not (Me.table大正年号) Is Nothing) Then
                Me.table大正年号.InitVars
            End If
        End If
        Me.table編集対象 = CType(Me.Tables("編集対象"),編集対象DataTable)
        If (initTable = true) Then
            If (Not (Me.table編集対象) Is Nothing) Then
                Me.table編集対象.InitVars
            End If
        End If
        Me.table明治年号 = CType(Me.Tables("明治年号"),明治年号DataTable)
        If (initTable = true) Then
            If (Not (Me.table明治年号) Is Nothing) Then
                Me.table明治年号.InitVars
            End If
        End If
        Me.table郵便番号 = CType(Me.Tables("郵便番号"),郵便番号DataTable)
        If (initTable = true) Then
            If (Not (Me.table郵便番号) Is Nothing) Then
                Me.table郵便番号.InitVars
            End If
        End If
        Me.table利用日 = CType(Me.Tables("利用日"),利用日DataTable)
        If (initTable = true) Then
            If (Not (Me.table利用日) Is Nothing) Then
                Me.table利用日.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "わりあてくん体験版H24FYDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/わりあてくん体験版H24FYDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLogin = New LoginDataTable()
        Me.Tables.Add(Me.tableLogin)
        Me.tableSwitchboard_Items = New Switchboard_ItemsDataTable()
        Me.Tables.Add(Me.tableSwitchboard_Items)
        Me.tableZIPJIS = New ZIPJISDataTable()
        Me.Tables.Add(Me.tableZIPJIS)
        Me.tablezstblDeleteOrder = New zstblDeleteOrderDataTable()
        Me.Tables.Add(Me.tablezstblDeleteOrder)
        Me.tablezstblPreloadForms = New zstblPreloadFormsDataTable()
        Me.Tables.Add(Me.tablezstblPreloadForms)
        Me.tableサービス実施者 = New サービス実施者DataTable()
        Me.Tables.Add(Me.tableサービス実施者)
        Me.tableサービス受給者 = New サービス受給者DataTable()
        Me.Tables.Add(Me.tableサービス受給者)
        Me.tableサービス提供事業者 = New サービス提供事業者DataTable()
        Me.Tables.Add(Me.tableサービス提供事業者)
        Me.tableメールアドレス = New メールアドレスDataTable()
        Me.Tables.Add(Me.tableメールアドレス)
        Me.table介護給付費単位数サービスコード = New 介護給付費単位数サービスコードDataTable()
        Me.Tables.Add(Me.table介護給付費単位数サービスコード)
        Me.table介護区分 = New 介護区分DataTable()
        Me.Tables.Add(Me.table介護区分)
        Me.table割当表 = New 割当表DataTable()
        Me.Tables.Add(Me.table割当表)
        Me.table居宅介護支援事業所 = New 居宅介護支援事業所DataTable()
        Me.Tables.Add(Me.table居宅介護支援事業所)
        Me.table資格 = New 資格DataTable()
        Me.Tables.Add(Me.table資格)
        Me.table事業区分 = New 事業区分DataTable()
        Me.Tables.Add(Me.table事業区分)
        Me.table時間帯開始 = New 時間帯開始DataTable()
        Me.Tables.Add(Me.table時間帯開始)
        Me.table時間帯終了 = New 時間帯終了DataTable()
        Me.Tables.Add(Me.table時間帯終了)
        Me.table実施年月 = New 実施年月DataTable()
        Me.Tables.Add(Me.table実施年月)
        Me.table昭和年号 = New 昭和年号DataTable()
        Me.Tables.Add(Me.table昭和年号)
        Me.table大正年号 = New 大正年号DataTable()
        Me.Tables.Add(Me.table大正年号)
        Me.table編集対象 = New 編集対象DataTable()
        Me.Tables.Add(Me.table編集対象)
        Me.table明治年号 = New 明治年号DataTable()
        Me.Tables.Add(Me.table明治年号)
        Me.table郵便番号 = New 郵便番号DataTable()
        Me.Tables.Add(Me.table郵便番号)
        Me.table利用日 = New 利用日DataTable()
        Me.Tables.Add(Me.table利用日)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSwitchboard_Items() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZIPJIS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializezstblDeleteOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializezstblPreloadForms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeサービス実施者() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeサービス受給者() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeサービス提供事業者() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeメールアドレス() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize介護給付費単位数サービスコード() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize介護区分() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize割当表() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize居宅介護支援事業所() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize資格() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize事業区分() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize時間帯開始() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize時間帯終了() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize実施年月() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize昭和年号() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize大正年号() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize編集対象() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize明治年号() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize郵便番号() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize利用日() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As わりあてくん体験版H24FYDBDataSet = New わりあてくん体験版H24FYDBDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LoginDataTable
        Inherits Global.System.Data.TypedTableBase(Of LoginRow)
        
        Private columnadmin_flag As Global.System.Data.DataColumn
        
        Private columnPassWord As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Login"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LoginRowChanging As LoginRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LoginRowChanged As LoginRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LoginRowDeleting As LoginRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LoginRowDeleted As LoginRowChangeEventHandler
        
    End Class
    
End Class
