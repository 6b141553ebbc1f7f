''' <summary>
''' Loads every provider name from the database into the combo box when the form opens, and shows
''' the mail form as a modal dialog from its button.
''' </summary>
Public Class サービス事業者割当

    ' The providers' names fill the list; the box stays editable.
    Private Sub サービス事業者割当_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The database is opened from this fixed absolute path, so the file must be installed
        ' there.
        Dim myConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\わりあてくん体験版\わりあてくん体験版H24FYDB.mdb")
        Dim myComm As New System.Data.OleDb.OleDbDataAdapter("SELECT 事業所名 FROM サービス提供事業者", myConn)
        Dim myData As New System.Data.DataTable
        ' Fill opens and closes the connection itself.
        myComm.Fill(myData)
        For Each row As System.Data.DataRow In myData.Rows
            cbo介護スタッフ.Items.Add(row("事業所名").ToString)
        Next
    End Sub

    Private Sub btnメール送信_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnメール送信.Click
        メール送信.ShowDialog()
    End Sub
End Class
