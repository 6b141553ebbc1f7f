Partial Public Class 介護給付費単位数等サービスコード_H27FYRevDataSet
    Inherits Global.System.Data.DataSet
    
    Private _table複合型サービス_短期利用_ As _複合型サービス_短期利用_DataTable
    
    Private _table複合型サービス_短期利用以外_ As _複合型サービス_短期利用以外_DataTable
    
    Private table訪問リハビリテーション As 訪問リハビリテーションDataTable
    
    Private table訪問介護 As 訪問介護DataTable
    
    Private table訪問看護 As 訪問看護DataTable
    
    Private table訪問入浴介護 As 訪問入浴介護DataTable
    
    Private table夜間対応型訪問介護 As 夜間対応型訪問介護DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _複合型サービス_短期利用_() As _複合型サービス_短期利用_DataTable
        Get
            Return Me._table複合型サービス_短期利用_
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _複合型サービス_短期利用以外_() As _複合型サービス_短期利用以外_DataTable
        Get
            Return Me._table複合型サービス_短期利用以外_
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 訪問リハビリテーション() As 訪問リハビリテーションDataTable
        Get
            Return Me.table訪問リハビリテーション
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 訪問介護() As 訪問介護DataTable
        Get
            Return Me.table訪問介護
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 訪問看護() As 訪問看護DataTable
        Get
            Return Me.table訪問看護
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 訪問入浴介護() As 訪問入浴介護DataTable
        Get
            Return Me.table訪問入浴介護
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 夜間対応型訪問介護() As 夜間対応型訪問介護DataTable
        Get
            Return Me.table夜間対応型訪問介護
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As 介護給付費単位数等サービスコード_H27FYRevDataSet = CType(MyBase.Clone,介護給付費単位数等サービスコード_H27FYRevDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("介護予防居宅療養管理指導")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防居宅療養管理指導DataTable(ds.Tables("介護予防居宅療養管理指導")))
            End If
            If (Not (ds.Tables("介護予防支援")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防支援DataTable(ds.Tables("介護予防支援")))
            End If
            If (Not (ds.Tables("介護予防小規模多機能型居宅介護(短期利用)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防小規模多機能型居宅介護_短期利用_DataTable(ds.Tables("介護予防小規模多機能型居宅介護(短期利用)")))
            End If
            If (Not (ds.Tables("介護予防小規模多機能型居宅介護(短期利用以外)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防小規模多機能型居宅介護_短期利用以外_DataTable(ds.Tables("介護予防小規模多機能型居宅介護(短期利用以外)")))
            End If
            If (Not (ds.Tables("介護予防短期入所生活介護(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防短期入所生活介護_1_DataTable(ds.Tables("介護予防短期入所生活介護(1)")))
            End If
            If (Not (ds.Tables("介護予防短期入所生活介護(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防短期入所生活介護_2_DataTable(ds.Tables("介護予防短期入所生活介護(2)")))
            End If
            If (Not (ds.Tables("介護予防短期入所療養介護(医療施設等)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防短期入所療養介護_医療施設等_DataTable(ds.Tables("介護予防短期入所療養介護(医療施設等)")))
            End If
            If (Not (ds.Tables("介護予防短期入所療養介護(老健)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防短期入所療養介護_老健_DataTable(ds.Tables("介護予防短期入所療養介護(老健)")))
            End If
            If (Not (ds.Tables("介護予防通所リハビリテーション")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防通所リハビリテーションDataTable(ds.Tables("介護予防通所リハビリテーション")))
            End If
            If (Not (ds.Tables("介護予防通所介護")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防通所介護DataTable(ds.Tables("介護予防通所介護")))
            End If
            If (Not (ds.Tables("介護予防特定施設入居者生活介護")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防特定施設入居者生活介護DataTable(ds.Tables("介護予防特定施設入居者生活介護")))
            End If
            If (Not (ds.Tables("介護予防認知症対応型共同生活介護(短期利用)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防認知症対応型共同生活介護_短期利用_DataTable(ds.Tables("介護予防認知症対応型共同生活介護(短期利用)")))
            End If
            If (Not (ds.Tables("介護予防認知症対応型共同生活介護(短期利用以外)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護予防認知症対応型共同生活介護_短期利用以外_DataTable(ds.Tables("介護予防認知症対応型共同生活介護(短期利用以外)")))
            End If
            If (Not (ds.Tables("介護予防認知症対応型通所介護")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防認知症対応型通所介護DataTable(ds.Tables("介護予防認知症対応型通所介護")))
            End If
            If (Not (ds.Tables("介護予防福祉用具貸与")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防福祉用具貸与DataTable(ds.Tables("介護予防福祉用具貸与")))
            End If
            If (Not (ds.Tables("介護予防訪問リハビリテーション")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防訪問リハビリテーションDataTable(ds.Tables("介護予防訪問リハビリテーション")))
            End If
            If (Not (ds.Tables("介護予防訪問介護")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防訪問介護DataTable(ds.Tables("介護予防訪問介護")))
            End If
            If (Not (ds.Tables("介護予防訪問看護")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防訪問看護DataTable(ds.Tables("介護予防訪問看護")))
            End If
            If (Not (ds.Tables("介護予防訪問入浴介護")) Is Nothing) Then
                MyBase.Tables.Add(New 介護予防訪問入浴介護DataTable(ds.Tables("介護予防訪問入浴介護")))
            End If
            If (Not (ds.Tables("介護老人福祉施設(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護老人福祉施設_1_DataTable(ds.Tables("介護老人福祉施設(1)")))
            End If
            If (Not (ds.Tables("介護老人福祉施設(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _介護老人福祉施設_2_DataTable(ds.Tables("介護老人福祉施設(2)")))
            End If
            If (Not (ds.Tables("介護老人保健施設")) Is Nothing) Then
                MyBase.Tables.Add(New 介護老人保健施設DataTable(ds.Tables("介護老人保健施設")))
            End If
            If (Not (ds.Tables("介護老人療養施設")) Is Nothing) Then
                MyBase.Tables.Add(New 介護老人療養施設DataTable(ds.Tables("介護老人療養施設")))
            End If
            If (Not (ds.Tables("居宅介護支援")) Is Nothing) Then
                MyBase.Tables.Add(New 居宅介護支援DataTable(ds.Tables("居宅介護支援")))
            End If
            If (Not (ds.Tables("居宅療養管理指導")) Is Nothing) Then
                MyBase.Tables.Add(New 居宅療養管理指導DataTable(ds.Tables("居宅療養管理指導")))
            End If
            If (Not (ds.Tables("小規模多機能型居宅介護(短期利用)")) Is Nothing) Then
                MyBase.Tables.Add(New _小規模多機能型居宅介護_短期利用_DataTable(ds.Tables("小規模多機能型居宅介護(短期利用)")))
            End If
            If (Not (ds.Tables("小規模多機能型居宅介護(短期利用以外)")) Is Nothing) Then
                MyBase.Tables.Add(New _小規模多機能型居宅介護_短期利用以外_DataTable(ds.Tables("小規模多機能型居宅介護(短期利用以外)")))
            End If
            If (Not (ds.Tables("短期入所生活介護(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _短期入所生活介護_1_DataTable(ds.Tables("短期入所生活介護(1)")))
            End If
            If (Not (ds.Tables("短期入所生活介護(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _短期入所生活介護_2_DataTable(ds.Tables("短期入所生活介護(2)")))
            End If
            If (Not (ds.Tables("短期入所療養介護(医療施設等)")) Is Nothing) Then
                MyBase.Tables.Add(New _短期入所療養介護_医療施設等_DataTable(ds.Tables("短期入所療養介護(医療施設等)")))
            End If
            If (Not (ds.Tables("短期入所療養介護(老健)")) Is Nothing) Then
                MyBase.Tables.Add(New _短期入所療養介護_老健_DataTable(ds.Tables("短期入所療養介護(老健)")))
            End If
            If (Not (ds.Tables("地域密着型介護老人福祉施設(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _地域密着型介護老人福祉施設_1_DataTable(ds.Tables("地域密着型介護老人福祉施設(1)")))
            End If
            If (Not (ds.Tables("地域密着型介護老人福祉施設(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _地域密着型介護老人福祉施設_2_DataTable(ds.Tables("地域密着型介護老人福祉施設(2)")))
            End If
            If (Not (ds.Tables("地域密着型通所介護")) Is Nothing) Then
                MyBase.Tables.Add(New 地域密着型通所介護DataTable(ds.Tables("地域密着型通所介護")))
            End If
            If (Not (ds.Tables("地域密着型特定施設入居者生活介護(短期利用)")) Is Nothing) Then
                MyBase.Tables.Add(New _地域密着型特定施設入居者生活介護_短期利用_DataTable(ds.Tables("地域密着型特定施設入居者生活介護(短期利用)")))
            End If
            If (Not (ds.Tables("地域密着型特定施設入居者生活介護(短期利用以外)")) Is Nothing) Then
                MyBase.Tables.Add(New _地域密着型特定施設入居者生活介護_短期利用以外_DataTable(ds.Tables("地域密着型特定施設入居者生活介護(短期利用以外)")))
            End If
            If (Not (ds.Tables("通所リハビリテーション")) Is Nothing) Then
                MyBase.Tables.Add(New 通所リハビリテーションDataTable(ds.Tables("通所リハビリテーション")))
            End If
            If (Not (ds.Tables("通所介護(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _通所介護_1_DataTable(ds.Tables("通所介護(1)")))
            End If
            If (Not (ds.Tables("通所介護(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _通所介護_2_DataTable(ds.Tables("通所介護(2)")))
            End If
            If (Not (ds.Tables("定期巡回・随時対応型訪問介護")) Is Nothing) Then
                MyBase.Tables.Add(New _定期巡回_随時対応型訪問介護DataTable(ds.Tables("定期巡回・随時対応型訪問介護")))
            End If
            If (Not (ds.Tables("特定施設入居者生活介護(短期利用)")) Is Nothing) Then
                MyBase.Tables.Add(New _特定施設入居者生活介護_短期利用_DataTable(ds.Tables("特定施設入居者生活介護(短期利用)")))
            End If
            If (Not (ds.Tables("特定施設入居者生活介護(短期利用以外)(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _特定施設入居者生活介護_短期利用以外__1_DataTable(ds.Tables("特定施設入居者生活介護(短期利用以外)(1)")))
            End If
            If (Not (ds.Tables("特定施設入居者生活介護(短期利用以外)(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _特定施設入居者生活介護_短期利用以外__2_DataTable(ds.Tables("特定施設入居者生活介護(短期利用以外)(2)")))
            End If
            If (Not (ds.Tables("特定入所者介護(地域密着型)(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _特定入所者介護_地域密着型__1_DataTable(ds.Tables("特定入所者介護(地域密着型)(1)")))
            End If
            If (Not (ds.Tables("特定入所者介護(地域密着型)(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _特定入所者介護_地域密着型__2_DataTable(ds.Tables("特定入所者介護(地域密着型)(2)")))
            End If
            If (Not (ds.Tables("特定入所者介護サービス")) Is Nothing) Then
                MyBase.Tables.Add(New 特定入所者介護サービスDataTable(ds.Tables("特定入所者介護サービス")))
            End If
            If (Not (ds.Tables("特定入所者介護予防サービス(1)")) Is Nothing) Then
                MyBase.Tables.Add(New _特定入所者介護予防サービス_1_DataTable(ds.Tables("特定入所者介護予防サービス(1)")))
            End If
            If (Not (ds.Tables("特定入所者介護予防サービス(2)")) Is Nothing) Then
                MyBase.Tables.Add(New _特定入所者介護予防サービス_2_DataTable(ds.Tables("特定入所者介護予防サービス(2)")))
            End If
            If (Not (ds.Tables("認知症対応型共同生活介護(短期利用)")) Is Nothing) Then
                MyBase.Tables.Add(New _認知症対応型共同生活介護_短期利用_DataTable(ds.Tables("認知症対応型共同生活介護(短期利用)")))
            End If
            If (Not (ds.Tables("認知症対応型共同生活介護(短期利用以外)")) Is Nothing) Then
                MyBase.Tables.Add(New _認知症対応型共同生活介護_短期利用以外_DataTable(ds.Tables("認知症対応型共同生活介護(短期利用以外)")))
            End If
            If (Not (ds.Tables("認知症対応型通所介護")) Is Nothing) Then
                MyBase.Tables.Add(New 認知症対応型通所介護DataTable(ds.Tables("認知症対応型通所介護")))
            End If
            If (Not (ds.Tables("福祉用具貸与")) Is Nothing) Then
                MyBase.Tables.Add(New 福祉用具貸与DataTable(ds.Tables("福祉用具貸与")))
            End If
            If (Not (ds.Tables("複合型サービス(短期利用)")) Is Nothing) Then
                MyBase.Tables.Add(New _複合型サービス_短期利用_DataTable(ds.Tables("複合型サービス(短期利用)")))
            End If
            If (Not (ds.Tables("複合型サービス(短期利用以外)")) Is Nothing) Then
                MyBase.Tables.Add(New _複合型サービス_短期利用以外_DataTable(ds.Tables("複合型サービス(短期利用以外)")))
            End If
            If (Not (ds.Tables("訪問リハビリテーション")) Is Nothing) Then
                MyBase.Tables.Add(New 訪問リハビリテーションDataTable(ds.Tables("訪問リハビリテーション")))
            End If
            If (Not (ds.Tables("訪問介護")) Is Nothing) Then
                MyBase.Tables.Add(New 訪問介護DataTable(ds.Tables("訪問介護")))
            End If
            If (Not (ds.Tables("訪問看護")) Is Nothing) Then
                MyBase.Tables.Add(New 訪問看護DataTable(ds.Tables("訪問看護")))
            End If
            If (Not (ds.Tables("訪問入浴介護")) Is Nothing) Then
                MyBase.Tables.Add(New 訪問入浴介護DataTable(ds.Tables("訪問入浴介護")))
            End If
            If (Not (ds.Tables("夜間対応型訪問介護")) Is Nothing) Then
                MyBase.Tables.Add(New 夜間対応型訪問介護DataTable(ds.Tables("夜間対応型訪問介護")))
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
    
End Class
