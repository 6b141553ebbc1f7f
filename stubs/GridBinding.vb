' Stand-in for a behaviour of the .NET Framework's DataGridView that Mono's lacks: a grid bound to a
' table that is still empty when the form is built shows the rows that are filled in later. Mono's
' grid moves its current cell onto its new-row line when the first row arrives, makes that line a
' pending record and loses the filled rows. 登録's provider grid is bound so and filled in Load, so
' here it is bound to its BindingSource only once Load has filled the table, as .NET shows it.
' DataGridView1 is handed the table of cbo介護の種類_SelectedIndexChanged through a BindingSource:
' bound straight to a sorted DataTable, Mono's grid recurses without end (stack overflow) when its
' new-row line is clicked. And as Mono's grid starts the new row, it removes that line while its
' current cell still stands on it, then cancels the row it has just added and starts again (two
' rows, or in a sorted view rows shuffled and lost); so the current cell is first moved off that line,
' to the row above in the same column, and a click on the line adds one empty row, as .NET does.
' Compiled into the program off Windows only.
Partial Public Class 登録

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.サービス提供事業者DataGridView.DataSource = Nothing
        MyBase.OnLoad(e)
        Me.サービス提供事業者DataGridView.DataSource = Me.サービス提供事業者BindingSource
    End Sub

    Private Sub DataGridView1_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DataGridView1.DataSourceChanged
        Dim table As DataTable = TryCast(Me.DataGridView1.DataSource, DataTable)
        If table IsNot Nothing Then Me.DataGridView1.DataSource = New BindingSource(table, Nothing)
    End Sub

    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DataGridView1.CurrentCellChanged
        Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
        If cell Is Nothing OrElse Not cell.OwningRow.IsNewRow OrElse cell.OwningRow.DataBoundItem IsNot Nothing Then Return
        If cell.RowIndex > 0 Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1(cell.ColumnIndex, cell.RowIndex - 1)
        Else
            Me.DataGridView1.CurrentCell = Nothing
        End If
    End Sub

End Class
