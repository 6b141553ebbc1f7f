Namespace My
    
    'メモ: このファイルは自動生成されました。直接変更しないでください。変更するには、
    ' プロジェクト デザイナーを使用してください ([プロパティ] に移動するか、ソリューション エクスプローラーでプロジェクト ノードを
    ' ダブルクリックして、[アプリケーション] タブを選択します)。
    ' 
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.わりあてくん体験版.登録
        End Sub
    End Class
End Namespace
