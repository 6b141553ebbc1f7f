' Fills this mail form from an Access database. On load it looks up the sending office and its
' service provider, keyed on the text currently in サービス事業者割当.cbo介護スタッフ, and writes their mail
' addresses, map URL and a composed body into the text boxes. Button1 only shows a message box,
' and Button2 closes the form.
Imports System.Net.Mime
Imports System.Net.Mail
Public Class メール送信
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' No mail is built or sent here, whatever the user answers in the dialog.
        MsgBox("「正規版」では、SMTPサーバー名、送付先のメールアドレスを入力し、このボタンを押せば、本画面の内容で直接「送付先」へ添付ファイル付きメールを送信できますが、" + vbCrLf + "「体験版」のため,本機能は割愛してあります。", vbOKCancel + vbQuestion, "送信")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()

    End Sub

    Private Sub メール送信_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim SQL As String
        Dim myConn As System.Data.OleDb.OleDbConnection
        Dim myComm As System.Data.OleDb.OleDbDataAdapter
        Dim myData As System.Data.DataTable

        myConn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\わりあてくん体験版\わりあてくん体験版H24FYDB.mdb")

        ' The join keeps provider rows whose 事業所名 equals the office's 居宅サービス事業者, and the
        ' positional ? limits it to one such value.
        SQL = "SELECT 居宅介護支援事業所.事業所名, 居宅介護支援事業所.メールアドレス, サービス提供事業者.MapURL, サービス提供事業者.事業所名" + "," + " サービス提供事業者.メールアドレス FROM サービス提供事業者, 居宅介護支援事業所 WHERE サービス提供事業者.事業所名=居宅介護支援事業所.居宅サービス事業者 AND 居宅介護支援事業所.居宅サービス事業者=?;"

        myComm = New System.Data.OleDb.OleDbDataAdapter(SQL, myConn)
        ' OleDb binds parameters by position, so the "?" name is ignored and only the order
        ' matters.
        myComm.SelectCommand.Parameters.AddWithValue("?", サービス事業者割当.cbo介護スタッフ.Text)
        myData = New System.Data.DataTable

        ' Fill opens and closes the connection itself, so no explicit Open or Close is needed.
        myComm.Fill(myData)

        ' Only the first matching row is used; with no match the text boxes keep their designer
        ' contents.
        If myData.Rows.Count > 0 Then
            txt発信元.Text = myData(0)("居宅介護支援事業所.メールアドレス").ToString

            txt宛先.Text = myData(0)("サービス提供事業者.メールアドレス").ToString

            txtURL.Text = myData(0)("MapURL").ToString

            ' The existing body text is wrapped: provider name plus 殿 first, then the map URL, the
            ' office name and the office address.
            txt本文.Text = myData(0)("サービス提供事業者.事業所名").ToString + "殿" + vbCrLf + vbCrLf + txt本文.Text + _
                vbCrLf + vbCrLf + "マイマップURL： " + myData(0)("MapURL").ToString + vbCrLf + vbCrLf + myData(0)("居宅介護支援事業所.事業所名").ToString + vbCrLf + myData(0)("居宅介護支援事業所.メールアドレス").ToString


        End If

    End Sub

    ''' <summary>
    ''' Runs the same query and filter as the load handler, and rebuilds the body from whatever
    ''' txt本文 holds at that moment.
    ''' </summary>
    Private Sub cbo宛先_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SQL As String
        Dim myConn As System.Data.OleDb.OleDbConnection
        Dim myComm As System.Data.OleDb.OleDbDataAdapter
        Dim myData As System.Data.DataTable

        myConn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\わりあてくん体験版\わりあてくん体験版H24FYDB.mdb")

        SQL = "SELECT 居宅介護支援事業所.事業所名, 居宅介護支援事業所.メールアドレス, サービス提供事業者.MapURL, サービス提供事業者.事業所名" + "," + " サービス提供事業者.メールアドレス FROM サービス提供事業者, 居宅介護支援事業所 WHERE サービス提供事業者.事業所名=居宅介護支援事業所.居宅サービス事業者 AND 居宅介護支援事業所.居宅サービス事業者=?;"

        myComm = New System.Data.OleDb.OleDbDataAdapter(SQL, myConn)
        myComm.SelectCommand.Parameters.AddWithValue("?", サービス事業者割当.cbo介護スタッフ.Text)
        myData = New System.Data.DataTable

        myComm.Fill(myData)

        If myData.Rows.Count > 0 Then
            txt発信元.Text = myData(0)("居宅介護支援事業所.メールアドレス").ToString

            txt宛先.Text = myData(0)("サービス提供事業者.メールアドレス").ToString

            txtURL.Text = myData(0)("MapURL").ToString

            txt本文.Text = myData(0)("サービス提供事業者.事業所名").ToString + "殿" + vbCrLf + vbCrLf + txt本文.Text + _
                vbCrLf + vbCrLf + "マイマップURL： " + myData(0)("MapURL").ToString + vbCrLf + vbCrLf + myData(0)("居宅介護支援事業所.事業所名").ToString + vbCrLf + myData(0)("居宅介護支援事業所.メールアドレス").ToString


        End If

    End Sub
End Class
