Partial Public Class 介護給付費単位数等サービスコード_H27FYRevDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table介護予防居宅療養管理指導 = CType(MyBase.Tables("介護予防居宅療養管理指導"),介護予防居宅療養管理指導DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防居宅療養管理指導) Is Nothing) Then
                Me.table介護予防居宅療養管理指導.InitVars
            End If
        End If
        Me.table介護予防支援 = CType(MyBase.Tables("介護予防支援"),介護予防支援DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防支援) Is Nothing) Then
                Me.table介護予防支援.InitVars
            End If
        End If
        Me._table介護予防小規模多機能型居宅介護_短期利用_ = CType(MyBase.Tables("介護予防小規模多機能型居宅介護(短期利用)"),_介護予防小規模多機能型居宅介護_短期利用_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防小規模多機能型居宅介護_短期利用_) Is Nothing) Then
                Me._table介護予防小規模多機能型居宅介護_短期利用_.InitVars
            End If
        End If
        Me._table介護予防小規模多機能型居宅介護_短期利用以外_ = CType(MyBase.Tables("介護予防小規模多機能型居宅介護(短期利用以外)"),_介護予防小規模多機能型居宅介護_短期利用以外_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防小規模多機能型居宅介護_短期利用以外_) Is Nothing) Then
                Me._table介護予防小規模多機能型居宅介護_短期利用以外_.InitVars
            End If
        End If
        Me._table介護予防短期入所生活介護_1_ = CType(MyBase.Tables("介護予防短期入所生活介護(1)"),_介護予防短期入所生活介護_1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防短期入所生活介護_1_) Is Nothing) Then
                Me._table介護予防短期入所生活介護_1_.InitVars
            End If
        End If
        Me._table介護予防短期入所生活介護_2_ = CType(MyBase.Tables("介護予防短期入所生活介護(2)"),_介護予防短期入所生活介護_2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防短期入所生活介護_2_) Is Nothing) Then
                Me._table介護予防短期入所生活介護_2_.InitVars
            End If
        End If
        Me._table介護予防短期入所療養介護_医療施設等_ = CType(MyBase.Tables("介護予防短期入所療養介護(医療施設等)"),_介護予防短期入所療養介護_医療施設等_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防短期入所療養介護_医療施設等_) Is Nothing) Then
                Me._table介護予防短期入所療養介護_医療施設等_.InitVars
            End If
        End If
        Me._table介護予防短期入所療養介護_老健_ = CType(MyBase.Tables("介護予防短期入所療養介護(老健)"),_介護予防短期入所療養介護_老健_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防短期入所療養介護_老健_) Is Nothing) Then
                Me._table介護予防短期入所療養介護_老健_.InitVars
            End If
        End If
        Me.table介護予防通所リハビリテーション = CType(MyBase.Tables("介護予防通所リハビリテーション"),介護予防通所リハビリテーションDataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防通所リハビリテーション) Is Nothing) Then
                Me.table介護予防通所リハビリテーション.InitVars
            End If
        End If
        Me.table介護予防通所介護 = CType(MyBase.Tables("介護予防通所介護"),介護予防通所介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防通所介護) Is Nothing) Then
                Me.table介護予防通所介護.InitVars
            End If
        End If
        Me.table介護予防特定施設入居者生活介護 = CType(MyBase.Tables("介護予防特定施設入居者生活介護"),介護予防特定施設入居者生活介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防特定施設入居者生活介護) Is Nothing) Then
                Me.table介護予防特定施設入居者生活介護.InitVars
            End If
        End If
        Me._table介護予防認知症対応型共同生活介護_短期利用_ = CType(MyBase.Tables("介護予防認知症対応型共同生活介護(短期利用)"),_介護予防認知症対応型共同生活介護_短期利用_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防認知症対応型共同生活介護_短期利用_) Is Nothing) Then
                Me._table介護予防認知症対応型共同生活介護_短期利用_.InitVars
            End If
        End If
        Me._table介護予防認知症対応型共同生活介護_短期利用以外_ = CType(MyBase.Tables("介護予防認知症対応型共同生活介護(短期利用以外)"),_介護予防認知症対応型共同生活介護_短期利用以外_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護予防認知症対応型共同生活介護_短期利用以外_) Is Nothing) Then
                Me._table介護予防認知症対応型共同生活介護_短期利用以外_.InitVars
            End If
        End If
        Me.table介護予防認知症対応型通所介護 = CType(MyBase.Tables("介護予防認知症対応型通所介護"),介護予防認知症対応型通所介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防認知症対応型通所介護) Is Nothing) Then
                Me.table介護予防認知症対応型通所介護.InitVars
            End If
        End If
        Me.table介護予防福祉用具貸与 = CType(MyBase.Tables("介護予防福祉用具貸与"),介護予防福祉用具貸与DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防福祉用具貸与) Is Nothing) Then
                Me.table介護予防福祉用具貸与.InitVars
            End If
        End If
        Me.table介護予防訪問リハビリテーション = CType(MyBase.Tables("介護予防訪問リハビリテーション"),介護予防訪問リハビリテーションDataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防訪問リハビリテーション) Is Nothing) Then
                Me.table介護予防訪問リハビリテーション.InitVars
            End If
        End If
        Me.table介護予防訪問介護 = CType(MyBase.Tables("介護予防訪問介護"),介護予防訪問介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防訪問介護) Is Nothing) Then
                Me.table介護予防訪問介護.InitVars
            End If
        End If
        Me.table介護予防訪問看護 = CType(MyBase.Tables("介護予防訪問看護"),介護予防訪問看護DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防訪問看護) Is Nothing) Then
                Me.table介護予防訪問看護.InitVars
            End If
        End If
        Me.table介護予防訪問入浴介護 = CType(MyBase.Tables("介護予防訪問入浴介護"),介護予防訪問入浴介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護予防訪問入浴介護) Is Nothing) Then
                Me.table介護予防訪問入浴介護.InitVars
            End If
        End If
        Me._table介護老人福祉施設_1_ = CType(MyBase.Tables("介護老人福祉施設(1)"),_介護老人福祉施設_1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護老人福祉施設_1_) Is Nothing) Then
                Me._table介護老人福祉施設_1_.InitVars
            End If
        End If
        Me._table介護老人福祉施設_2_ = CType(MyBase.Tables("介護老人福祉施設(2)"),_介護老人福祉施設_2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table介護老人福祉施設_2_) Is Nothing) Then
                Me._table介護老人福祉施設_2_.InitVars
            End If
        End If
        Me.table介護老人保健施設 = CType(MyBase.Tables("介護老人保健施設"),介護老人保健施設DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護老人保健施設) Is Nothing) Then
                Me.table介護老人保健施設.InitVars
            End If
        End If
        Me.table介護老人療養施設 = CType(MyBase.Tables("介護老人療養施設"),介護老人療養施設DataTable)
        If (initTable = true) Then
            If (Not (Me.table介護老人療養施設) Is Nothing) Then
                Me.table介護老人療養施設.InitVars
            End If
        End If
        Me.table居宅介護支援 = CType(MyBase.Tables("居宅介護支援"),居宅介護支援DataTable)
        If (initTable = true) Then
            If (Not (Me.table居宅介護支援) Is Nothing) Then
                Me.table居宅介護支援.InitVars
            End If
        End If
        Me.table居宅療養管理指導 = CType(MyBase.Tables("居宅療養管理指導"),居宅療養管理指導DataTable)
        If (initTable = true) Then
            If (Not (Me.table居宅療養管理指導) Is Nothing) Then
                Me.table居宅療養管理指導.InitVars
            End If
        End If
        Me._table小規模多機能型居宅介護_短期利用_ = CType(MyBase.Tables("小規模多機能型居宅介護(短期利用)"),_小規模多機能型居宅介護_短期利用_DataTable)
        If (initTable = true) Then
            If (Not (Me._table小規模多機能型居宅介護_短期利用_) Is Nothing) Then
                Me._table小規模多機能型居宅介護_短期利用_.InitVars
            End If
        End If
        Me._table小規模多機能型居宅介護_短期利用以外_ = CType(MyBase.Tables("小規模多機能型居宅介護(短期利用以外)"),_小規模多機能型居宅介護_短期利用以外_DataTable)
        If (initTable = true) Then
            If (Not (Me._table小規模多機能型居宅介護_短期利用以外_) Is Nothing) Then
                Me._table小規模多機能型居宅介護_短期利用以外_.InitVars
            End If
        End If
        Me._table短期入所生活介護_1_ = CType(MyBase.Tables("短期入所生活介護(1)"),_短期入所生活介護_1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table短期入所生活介護_1_) Is Nothing) Then
                Me._table短期入所生活介護_1_.InitVars
            End If
        End If
        Me._table短期入所生活介護_2_ = CType(MyBase.Tables("短期入所生活介護(2)"),_短期入所生活介護_2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table短期入所生活介護_2_) Is Nothing) Then
                Me._table短期入所生活介護_2_.InitVars
            End If
        End If
        Me._table短期入所療養介護_医療施設等_ = CType(MyBase.Tables("短期入所療養介護(医療施設等)"),_短期入所療養介護_医療施設等_DataTable)
        If (initTable = true) Then
            If (Not (Me._table短期入所療養介護_医療施設等_) Is Nothing) Then
                Me._table短期入所療養介護_医療施設等_.InitVars
            End If
        End If
        Me._table短期入所療養介護_老健_ = CType(MyBase.Tables("短期入所療養介護(老健)"),_短期入所療養介護_老健_DataTable)
        If (initTable = true) Then
            If (Not (Me._table短期入所療養介護_老健_) Is Nothing) Then
                Me._table短期入所療養介護_老健_.InitVars
            End If
        End If
        Me._table地域密着型介護老人福祉施設_1_ = CType(MyBase.Tables("地域密着型介護老人福祉施設(1)"),_地域密着型介護老人福祉施設_1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table地域密着型介護老人福祉施設_1_) Is Nothing) Then
                Me._table地域密着型介護老人福祉施設_1_.InitVars
            End If
        End If
        Me._table地域密着型介護老人福祉施設_2_ = CType(MyBase.Tables("地域密着型介護老人福祉施設(2)"),_地域密着型介護老人福祉施設_2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table地域密着型介護老人福祉施設_2_) Is Nothing) Then
                Me._table地域密着型介護老人福祉施設_2_.InitVars
            End If
        End If
        Me.table地域密着型通所介護 = CType(MyBase.Tables("地域密着型通所介護"),地域密着型通所介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table地域密着型通所介護) Is Nothing) Then
                Me.table地域密着型通所介護.InitVars
            End If
        End If
        Me._table地域密着型特定施設入居者生活介護_短期利用_ = CType(MyBase.Tables("地域密着型特定施設入居者生活介護(短期利用)"),_地域密着型特定施設入居者生活介護_短期利用_DataTable)
        If (initTable = true) Then
            If (Not (Me._table地域密着型特定施設入居者生活介護_短期利用_) Is Nothing) Then
                Me._table地域密着型特定施設入居者生活介護_短期利用_.InitVars
            End If
        End If
        Me._table地域密着型特定施設入居者生活介護_短期利用以外_ = CType(MyBase.Tables("地域密着型特定施設入居者生活介護(短期利用以外)"),_地域密着型特定施設入居者生活介護_短期利用以外_DataTable)
        If (initTable = true) Then
            If (Not (Me._table地域密着型特定施設入居者生活介護_短期利用以外_) Is Nothing) Then
                Me._table地域密着型特定施設入居者生活介護_短期利用以外_.InitVars
            End If
        End If
        Me.table通所リハビリテーション = CType(MyBase.Tables("通所リハビリテーション"),通所リハビリテーションDataTable)
        If (initTable = true) Then
            If (Not (Me.table通所リハビリテーション) Is Nothing) Then
                Me.table通所リハビリテーション.InitVars
            End If
        End If
        Me._table通所介護_1_ = CType(MyBase.Tables("通所介護(1)"),_通所介護_1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table通所介護_1_) Is Nothing) Then
                Me._table通所介護_1_.InitVars
            End If
        End If
        Me._table通所介護_2_ = CType(MyBase.Tables("通所介護(2)"),_通所介護_2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table通所介護_2_) Is Nothing) Then
                Me._table通所介護_2_.InitVars
            End If
        End If
        Me._table定期巡回_随時対応型訪問介護 = CType(MyBase.Tables("定期巡回・随時対応型訪問介護"),_定期巡回_随時対応型訪問介護DataTable)
        If (initTable = true) Then
            If (Not (Me._table定期巡回_随時対応型訪問介護) Is Nothing) Then
                Me._table定期巡回_随時対応型訪問介護.InitVars
            End If
        End If
        Me._table特定施設入居者生活介護_短期利用_ = CType(MyBase.Tables("特定施設入居者生活介護(短期利用)"),_特定施設入居者生活介護_短期利用_DataTable)
        If (initTable = true) Then
            If (Not (Me._table特定施設入居者生活介護_短期利用_) Is Nothing) Then
                Me._table特定施設入居者生活介護_短期利用_.InitVars
            End If
        End If
        Me._table特定施設入居者生活介護_短期利用以外__1_ = CType(MyBase.Tables("特定施設入居者生活介護(短期利用以外)(1)"),_特定施設入居者生活介護_短期利用以外__1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table特定施設入居者生活介護_短期利用以外__1_) Is Nothing) Then
                Me._table特定施設入居者生活介護_短期利用以外__1_.InitVars
            End If
        End If
        Me._table特定施設入居者生活介護_短期利用以外__2_ = CType(MyBase.Tables("特定施設入居者生活介護(短期利用以外)(2)"),_特定施設入居者生活介護_短期利用以外__2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table特定施設入居者生活介護_短期利用以外__2_) Is Nothing) Then
                Me._table特定施設入居者生活介護_短期利用以外__2_.InitVars
            End If
        End If
        Me._table特定入所者介護_地域密着型__1_ = CType(MyBase.Tables("特定入所者介護(地域密着型)(1)"),_特定入所者介護_地域密着型__1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table特定入所者介護_地域密着型__1_) Is Nothing) Then
                Me._table特定入所者介護_地域密着型__1_.InitVars
            End If
        End If
        Me._table特定入所者介護_地域密着型__2_ = CType(MyBase.Tables("特定入所者介護(地域密着型)(2)"),_特定入所者介護_地域密着型__2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table特定入所者介護_地域密着型__2_) Is Nothing) Then
                Me._table特定入所者介護_地域密着型__2_.InitVars
            End If
        End If
        Me.table特定入所者介護サービス = CType(MyBase.Tables("特定入所者介護サービス"),特定入所者介護サービスDataTable)
        If (initTable = true) Then
            If (Not (Me.table特定入所者介護サービス) Is Nothing) Then
                Me.table特定入所者介護サービス.InitVars
            End If
        End If
        Me._table特定入所者介護予防サービス_1_ = CType(MyBase.Tables("特定入所者介護予防サービス(1)"),_特定入所者介護予防サービス_1_DataTable)
        If (initTable = true) Then
            If (Not (Me._table特定入所者介護予防サービス_1_) Is Nothing) Then
                Me._table特定入所者介護予防サービス_1_.InitVars
            End If
        End If
        Me._table特定入所者介護予防サービス_2_ = CType(MyBase.Tables("特定入所者介護予防サービス(2)"),_特定入所者介護予防サービス_2_DataTable)
        If (initTable = true) Then
            If (Not (Me._table特定入所者介護予防サービス_2_) Is Nothing) Then
                Me._table特定入所者介護予防サービス_2_.InitVars
            End If
        End If
        Me._table認知症対応型共同生活介護_短期利用_ = CType(MyBase.Tables("認知症対応型共同生活介護(短期利用)"),_認知症対応型共同生活介護_短期利用_DataTable)
        If (initTable = true) Then
            If (Not (Me._table認知症対応型共同生活介護_短期利用_) Is Nothing) Then
                Me._table認知症対応型共同生活介護_短期利用_.InitVars
            End If
        End If
        Me._table認知症対応型共同生活介護_短期利用以外_ = CType(MyBase.Tables("認知症対応型共同生活介護(短期利用以外)"),_認知症対応型共同生活介護_短期利用以外_DataTable)
        If (initTable = true) Then
            If (Not (Me._table認知症対応型共同生活介護_短期利用以外_) Is Nothing) Then
                Me._table認知症対応型共同生活介護_短期利用以外_.InitVars
            End If
        End If
        Me.table認知症対応型通所介護 = CType(MyBase.Tables("認知症対応型通所介護"),認知症対応型通所介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table認知症対応型通所介護) Is Nothing) Then
                Me.table認知症対応型通所介護.InitVars
            End If
        End If
        Me.table福祉用具貸与 = CType(MyBase.Tables("福祉用具貸与"),福祉用具貸与DataTable)
        If (initTable = true) Then
            If (Not (Me.table福祉用具貸与) Is Nothing) Then
                Me.table福祉用具貸与.InitVars
            End If
        End If
        Me._table複合型サービス_短期利用_ = CType(MyBase.Tables("複合型サービス(短期利用)"),_複合型サービス_短期利用_DataTable)
        If (initTable = true) Then
            If (Not (Me._table複合型サービス_短期利用_) Is Nothing) Then
                Me._table複合型サービス_短期利用_.InitVars
            End If
        End If
        Me._table複合型サービス_短期利用以外_ = CType(MyBase.Tables("複合型サービス(短期利用以外)"),_複合型サービス_短期利用以外_DataTable)
        If (initTable = true) Then
            If (Not (Me._table複合型サービス_短期利用以外_) Is Nothing) Then
                Me._table複合型サービス_短期利用以外_.InitVars
            End If
        End If
        Me.table訪問リハビリテーション = CType(MyBase.Tables("訪問リハビリテーション"),訪問リハビリテーションDataTable)
        If (initTable = true) Then
            If (Not (Me.table訪問リハビリテーション) Is Nothing) Then
                Me.table訪問リハビリテーション.InitVars
            End If
        End If
        Me.table訪問介護 = CType(MyBase.Tables("訪問介護"),訪問介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table訪問介護) Is Nothing) Then
                Me.table訪問介護.InitVars
            End If
        End If
        Me.table訪問看護 = CType(MyBase.Tables("訪問看護"),訪問看護DataTable)
        If (initTable = true) Then
            If (Not (Me.table訪問看護) Is Nothing) Then
                Me.table訪問看護.InitVars
            End If
        End If
        Me.table訪問入浴介護 = CType(MyBase.Tables("訪問入浴介護"),訪問入浴介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table訪問入浴介護) Is Nothing) Then
                Me.table訪問入浴介護.InitVars
            End If
        End If
        Me.table夜間対応型訪問介護 = CType(MyBase.Tables("夜間対応型訪問介護"),夜間対応型訪問介護DataTable)
        If (initTable = true) Then
            If (Not (Me.table夜間対応型訪問介護) Is Nothing) Then
                Me.table夜間対応型訪問介護.InitVars
            End If
        End If
    End Sub
    
End Class
