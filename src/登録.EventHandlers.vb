Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    Private Sub btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn閉じる.Click
        Me.Close()
    End Sub

    Private Sub 登録_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.サービス受給者TableAdapter.Fill(Me.わりあてくん体験版H24FYDBDataSet.サービス受給者)
        Me.サービス提供事業者TableAdapter.Fill(Me.わりあてくん体験版H24FYDBDataSet.サービス提供事業者)
        Me.居宅介護支援事業所TableAdapter.Fill(Me.わりあてくん体験版H24FYDBDataSet.居宅介護支援事業所)
        サービス受給者TableAdapter.Fill(わりあてくん体験版H24FYDBDataSet.サービス受給者)
        ' SW must be set before Refresh, so the repaint it forces draws the title through 作成.
        SW = True
        Me.Refresh()
        Timer1.Start()
        ' Help is opened from this fixed absolute path, so the file must be installed there.
        HelpProvider1.HelpNamespace = "C:\わりあてくん体験版\「わりあてくん」ヘルプ.chm"
        ' The navigator's next and last buttons page through the サービス提供事業者 rows.
        BindingNavigator1.BindingSource = サービス提供事業者BindingSource
    End Sub


    ' The tab in view decides which table the Panel2 buttons act on.
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is tab利用者 Then
            BindingNavigator1.BindingSource = サービス受給者BindingSource
        Else
            BindingNavigator1.BindingSource = サービス提供事業者BindingSource
        End If
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        BindingNavigator1.BindingSource.MoveFirst()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        BindingNavigator1.BindingSource.MovePrevious()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        BindingNavigator1.BindingSource.MoveNext()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        BindingNavigator1.BindingSource.MoveLast()
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        ' The new record is appended; it is the one shown (Mono's AddNew leaves the position where it was).
        BindingNavigator1.BindingSource.AddNew()
        BindingNavigator1.BindingSource.MoveLast()
    End Sub

    ' 登録: the new, edited and removed rows of the three tables go to the database.
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Me.Validate()
        Me.居宅介護支援事業所BindingSource.EndEdit()
        Me.サービス提供事業者BindingSource.EndEdit()
        Me.サービス受給者BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.わりあてくん体験版H24FYDBDataSet)
        Me.サービス受給者TableAdapter.Update(Me.わりあてくん体験版H24FYDBDataSet.サービス受給者)
    End Sub

    ' 登録抹消: the current record is removed, then saved as 登録 saves.
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        BindingNavigator1.BindingSource.RemoveCurrent()
        cmdUpdate_Click(sender, e)
    End Sub

    ' 〒⇒所在地変換: the address of the postal code, without the prefecture, as the buttons say.
    Private Sub btnサービス受給者郵便番号変換_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnサービス受給者郵便番号変換.Click
        郵便番号変換(txt受給者郵便番号, txt住所)
    End Sub

    Private Sub btn郵便番号変換_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn郵便番号変換.Click
        郵便番号変換(txt郵便番号, txt所在地)
    End Sub

    Private Sub btn介護支援事業者郵便番号変換_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn介護支援事業者郵便番号変換.Click
        郵便番号変換(txt介護支援事業者郵便番号, txt介護支援事業者住所)
    End Sub

    ' The code is looked up as the box shows it (123-4567); with no row the address stays.
    Private Sub 郵便番号変換(ByVal 郵便番号 As MaskedTextBox, ByVal 住所 As TextBox)
        Dim myConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\わりあてくん体験版\わりあてくん体験版H24FYDB.mdb")
        Dim myComm As New System.Data.OleDb.OleDbDataAdapter("SELECT 市区町村, 地名 FROM 郵便番号 WHERE 郵便番号 = ?", myConn)
        myComm.SelectCommand.Parameters.AddWithValue("?", 郵便番号.Text)
        Dim myData As New System.Data.DataTable
        myComm.Fill(myData)
        If myData.Rows.Count > 0 Then
            住所.Text = myData.Rows(0)("市区町村").ToString + myData.Rows(0)("地名").ToString
        End If
    End Sub

    ' Calendar1 adds its handlers in Load, so each show gets a form of its own.
    Private Sub txt認定有効期間開始_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt認定有効期間開始.Enter
        Using calendar As New Calendar1
            calendar.ShowDialog()
        End Using
    End Sub

    Private Sub btn担当者割当_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn担当者割当.Click
        サービス事業者割当.Show()
    End Sub

    ' The mail form sends through the office's SMTP server.
    Private Sub txtSMTP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSMTP.TextChanged
        メール送信.txtSMTP.Text = txtSMTP.Text
    End Sub

    ' The service codes of the chosen kind of care: the H27 DataSet's table of that name, from the database.
    Private Sub cbo介護の種類_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo介護の種類.SelectedIndexChanged
        Dim serviceCodes As New 介護給付費単位数等サービスコード_H27FYRevDataSet
        Dim table As DataTable = serviceCodes.Tables(cbo介護の種類.Text)
        If table IsNot Nothing Then
            Dim myConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\わりあてくん体験版\わりあてくん体験版H24FYDB.mdb")
            Dim myComm As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM [" & table.TableName & "]", myConn)
            myComm.Fill(table)
        End If
        DataGridView1.DataSource = table
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ToolStripStatusLabel2.Text = Now.ToLongDateString()
        ToolStripStatusLabel3.Text = Now.ToLongTimeString()
    End Sub

    ' These three format fields alone have no ImeMode in the designer.
    Private Sub txt受給者生年月日_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt受給者生年月日.Enter, txt時間帯開始.Enter, txt時間帯終了.Enter
        CType(sender, TextBox).ImeMode = ImeMode.Off
    End Sub

    Private Sub 登録_Paint _
        (ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) _
        Handles Me.Paint
        ' The title is drawn only after Load sets SW; until then each paint just clears the form
        ' to its back colour.
        If SW Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim FT As New Font("MS UI Gothic", 26, FontStyle.Bold)
        Dim Bsh As SolidBrush
        Dim TXT As String

        Dim Dsh As New SolidBrush(Color.DarkGray)
        ' The painted title takes its text from Label1, so changing Label1.Text changes the drawn
        ' title.
        TXT = Label1.Text
        Bsh = New SolidBrush(Color.Black)        'SolidBrushオブジェクトの作成
        ' The grey copy is drawn first and sits 4 pixels right and down of the black one (46,24
        ' against 42,20), so the black text covers it and only its edge shows as a shadow.
        e.Graphics.DrawString(TXT, FT, Dsh, 46, 24) '灰色の影
        e.Graphics.DrawString(TXT, FT, Bsh, 42, 20) '黒い文字
        FT.Dispose() : Dsh.Dispose() : Bsh.Dispose()

    End Sub

End Class
