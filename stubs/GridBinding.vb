' Stand-in for a behaviour of the .NET Framework's DataGridView that Mono's lacks: a grid bound to a
' table that is still empty when the form is built shows the rows that are filled in later. Mono's
' grid moves its current cell onto its new-row line when the first row arrives, makes that line a
' pending record and loses the filled rows. 登録's provider grid is bound so and filled in Load, so
' here it is bound to its BindingSource only once Load has filled the table, as .NET shows it.
' Compiled into the program off Windows only.
Partial Public Class 登録

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.サービス提供事業者DataGridView.DataSource = Nothing
        MyBase.OnLoad(e)
        Me.サービス提供事業者DataGridView.DataSource = Me.サービス提供事業者BindingSource
    End Sub

End Class
