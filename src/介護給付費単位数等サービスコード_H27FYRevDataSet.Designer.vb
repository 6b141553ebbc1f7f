Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("介護給付費単位数等サービスコード_H27FYRevDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class 介護給付費単位数等サービスコード_H27FYRevDataSet
    Inherits Global.System.Data.DataSet
    
    Private table介護予防居宅療養管理指導 As 介護予防居宅療養管理指導DataTable
    
    Private table介護予防支援 As 介護予防支援DataTable
    
    Private _table介護予防小規模多機能型居宅介護_短期利用_ As _介護予防小規模多機能型居宅介護_短期利用_DataTable
    
    Private _table介護予防小規模多機能型居宅介護_短期利用以外_ As _介護予防小規模多機能型居宅介護_短期利用以外_DataTable
    
    Private _table介護予防短期入所生活介護_1_ As _介護予防短期入所生活介護_1_DataTable
    
    Private _table介護予防短期入所生活介護_2_ As _介護予防短期入所生活介護_2_DataTable
    
    Private _table介護予防短期入所療養介護_医療施設等_ As _介護予防短期入所療養介護_医療施設等_DataTable
    
    Private _table介護予防短期入所療養介護_老健_ As _介護予防短期入所療養介護_老健_DataTable
    
    Private table介護予防通所リハビリテーション As 介護予防通所リハビリテーションDataTable
    
    Private table介護予防通所介護 As 介護予防通所介護DataTable
    
    Private table介護予防特定施設入居者生活介護 As 介護予防特定施設入居者生活介護DataTable
    
    Private _table介護予防認知症対応型共同生活介護_短期利用_ As _介護予防認知症対応型共同生活介護_短期利用_DataTable
    
    Private _table介護予防認知症対応型共同生活介護_短期利用以外_ As _介護予防認知症対応型共同生活介護_短期利用以外_DataTable
    
    Private table介護予防認知症対応型通所介護 As 介護予防認知症対応型通所介護DataTable
    
    Private table介護予防福祉用具貸与 As 介護予防福祉用具貸与DataTable
    
    Private table介護予防訪問リハビリテーション As 介護予防訪問リハビリテーションDataTable
    
    Private table介護予防訪問介護 As 介護予防訪問介護DataTable
    
    Private table介護予防訪問看護 As 介護予防訪問看護DataTable
    
    Private table介護予防訪問入浴介護 As 介護予防訪問入浴介護DataTable
    
    Private _table介護老人福祉施設_1_ As _介護老人福祉施設_1_DataTable
    
    Private _table介護老人福祉施設_2_ As _介護老人福祉施設_2_DataTable
    
    Private table介護老人保健施設 As 介護老人保健施設DataTable
    
    Private table介護老人療養施設 As 介護老人療養施設DataTable
    
    Private table居宅介護支援 As 居宅介護支援DataTable
    
    Private table居宅療養管理指導 As 居宅療養管理指導DataTable
    
    Private _table小規模多機能型居宅介護_短期利用_ As _小規模多機能型居宅介護_短期利用_DataTable
    
    Private _table小規模多機能型居宅介護_短期利用以外_ As _小規模多機能型居宅介護_短期利用以外_DataTable
    
    Private _table短期入所生活介護_1_ As _短期入所生活介護_1_DataTable
    
    Private _table短期入所生活介護_2_ As _短期入所生活介護_2_DataTable
    
    Private _table短期入所療養介護_医療施設等_ As _短期入所療養介護_医療施設等_DataTable
    
    Private _table短期入所療養介護_老健_ As _短期入所療養介護_老健_DataTable
    
    Private _table地域密着型介護老人福祉施設_1_ As _地域密着型介護老人福祉施設_1_DataTable
    
    Private _table地域密着型介護老人福祉施設_2_ As _地域密着型介護老人福祉施設_2_DataTable
    
    Private table地域密着型通所介護 As 地域密着型通所介護DataTable
    
    Private _table地域密着型特定施設入居者生活介護_短期利用_ As _地域密着型特定施設入居者生活介護_短期利用_DataTable
    
    Private _table地域密着型特定施設入居者生活介護_短期利用以外_ As _地域密着型特定施設入居者生活介護_短期利用以外_DataTable
    
    Private table通所リハビリテーション As 通所リハビリテーションDataTable
    
    Private _table通所介護_1_ As _通所介護_1_DataTable
    
    Private _table通所介護_2_ As _通所介護_2_DataTable
    
    Private _table定期巡回_随時対応型訪問介護 As _定期巡回_随時対応型訪問介護DataTable
    
    Private _table特定施設入居者生活介護_短期利用_ As _特定施設入居者生活介護_短期利用_DataTable
    
    Private _table特定施設入居者生活介護_短期利用以外__1_ As _特定施設入居者生活介護_短期利用以外__1_DataTable
    
    Private _table特定施設入居者生活介護_短期利用以外__2_ As _特定施設入居者生活介護_短期利用以外__2_DataTable
    
    Private _table特定入所者介護_地域密着型__1_ As _特定入所者介護_地域密着型__1_DataTable
    
    Private _table特定入所者介護_地域密着型__2_ As _特定入所者介護_地域密着型__2_DataTable
    
    Private table特定入所者介護サービス As 特定入所者介護サービスDataTable
    
    Private _table特定入所者介護予防サービス_1_ As _特定入所者介護予防サービス_1_DataTable
    
    Private _table特定入所者介護予防サービス_2_ As _特定入所者介護予防サービス_2_DataTable
    
    Private _table認知症対応型共同生活介護_短期利用_ As _認知症対応型共同生活介護_短期利用_DataTable
    
    Private _table認知症対応型共同生活介護_短期利用以外_ As _認知症対応型共同生活介護_短期利用以外_DataTable
    
    Private table認知症対応型通所介護 As 認知症対応型通所介護DataTable
    
    Private table福祉用具貸与 As 福祉用具貸与DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
End Class
