' Runs the schedule form's record saving, master-list upkeep, CSV backups and search against the
' yotei.mdb Access database through the Jet OLE DB provider. Each handler builds its own
' connection, runs a parameterized command or fills a dataset through an adapter, and reports the
' outcome in a message box. Errors are suppressed with On Error Resume Next and read later from
' Err.Number, so a success message is only right if that check comes after all the database or
' file work. The three export handlers share dtsetbackup, oledbadpbackup and DataGridViewbackup:
' each resets the dataset, fills it, binds it to the grid and then writes the grid's rows, so the
' binding must come before the write loop. The search handler does the same with dtsetkensaku,
' oledbadpkensaku and datakensaku.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class yotei
    Inherits System.Windows.Forms.Form

    ''-----変数定義(バックアップ)-----
    ''アダプタ
    '値を格納するデータセット
    ''-----変数定義(検索)-----
    ''アダプタ
    '値を格納するデータセット


    ''処理マスターボタンクリックイベント
    Private Sub syorimasteraddbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syorimasteraddbutton.Click
        ' Any failing statement below is skipped and the next one runs; a failed insert is caught by
        ' the Err check after it.
        On Error Resume Next
        Dim icount As Integer
        Dim inumber As Integer
        icount = Me.DataGridViewsyori.RowCount

        ' The new 処理 row's ナンバー is the last row's ナンバー (the grid is in ナンバー order) plus one;
        ' 0 rows gives 1.
        If icount = 0 Then
            inumber = 1
        Else
            ' Column 1 must stay the ナンバー column of this grid, while the delete handler reads the
            ' name from column 0. With rows numbered 1, 2 and 5, icount is 3, row index 2 is read,
            ' and the new number is 5 + 1 = 6, so gaps stay unfilled. The Object value is
            ' converted for the addition by late binding.
            inumber = Me.DataGridViewsyori.Item(1, icount - 1).Value + 1
        End If

        ' Each call gets a fresh connection. The check at the end of the handler closes it if an
        ' error skipped the Close inside the With block.
        Dim oleconn As OleDbConnection = New OleDbConnection() '接続
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"
        Dim olecmd1 As OleDbCommand   'コマンド
        olecmd1 = New OleDbCommand
        olecmd1.Connection = oleconn
        With olecmd1
            ''-----処理データの追加部分-----
            .CommandText = "insert into syori(処理,ナンバー) values(?,?);"
            ' Jet binds ? placeholders by position and ignores their names, so the AddWithValue
            ' calls must follow the column list order: 処理 first, then ナンバー.
            .Parameters.AddWithValue("?", syorimasteradd.Text)
            .Parameters.AddWithValue("?", inumber)
            ' If Open fails, Resume Next still runs ExecuteNonQuery, which then fails too. Err
            ' stays nonzero, so the error message is shown.
            oleconn.Open()
            olecmd1.ExecuteNonQuery()
            oleconn.Close()
        End With

        If Err.Number <> 0 Then
            MessageBox.Show("処理：「" + syorimasteradd.Text + "」を追加できませんでした。", "処理：「" + syorimasteradd.Text + "」追加エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        MessageBox.Show("処理：「" + syorimasteradd.Text + "」を追加しました。", "処理：「" + syorimasteradd.Text + "」追加完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The box is cleared and the views are refreshed only when the insert succeeded. The error
        ' branch returns before this point.
        syorimasteradd.Text = String.Empty
        syorimasterhihyouji()
        masterupdate()
        listset()
        If oleconn.State = ConnectionState.Open Then
            oleconn.Close()
        End If
    End Sub

    ''「登録する」ボタンの処理
    Private Sub touroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles touroku.Click
        ' Errors are skipped rather than raised, so a later statement still runs when an earlier
        ' one fails; Err tells whether the save failed.
        On Error Resume Next
        ''タイトル,メモ、区分が空白ならば「未入力」のメッセージを返す。
        If taitoru.Text = String.Empty Then
            ' Checks run in a fixed order (タイトル, メモ1, 区分, 処理), and only the first missing field is
            ' reported.
            MessageBox.Show("タイトルが入力されていません。", "タイトル未入力", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf memo1.Text = String.Empty Then
            MessageBox.Show("メモ１が入力されていません。", "メモ１未入力", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf kubun.SelectedItem = String.Empty Then
            MessageBox.Show("区分が選択されていません。", "区分未選択", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf syori.SelectedItem = String.Empty Then
            MessageBox.Show("処理が選択されていません。", "処理未選択", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ''各ボックスが空白なら「 」を代入(メモ1以外)
        Dim kubunmemo As String
        Dim memo2memo As String
        Dim syorimemo As String
        Dim memo3memo As String

        If kubun.SelectedItem = String.Empty Then
            kubunmemo = " "
        Else
            kubunmemo = kubun.SelectedItem.ToString
        End If

        ' メモ2 and メモ3 are optional. An empty box is stored as a single space, not an empty string.
        ' The double-click loader trims that space off again.
        If memo2.Text = String.Empty Then
            memo2memo = " "
        Else
            ' Joining Lines with vbCrLf makes every line break CRLF. For example, the lines "a"
            ' and "b" become "a" & vbCrLf & "b".
            memo2memo = Join(memo2.Lines, vbCrLf)
        End If

        If memo3.Text = String.Empty Then
            memo3memo = " "
        Else
            memo3memo = Join(memo3.Lines, vbCrLf)
        End If

        If syori.SelectedItem = String.Empty Then
            syorimemo = " "
        Else
            syorimemo = syori.SelectedItem.ToString
        End If

        ' 接続 
        Dim oleconn As OleDbConnection = New OleDbConnection()
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        Dim olecmd As OleDbCommand  'コマンド
        olecmd = New OleDbCommand
        Dim olecmd2 As OleDbCommand 'コマンド２
        olecmd2 = New OleDbCommand

        ''初期設定(追加)
        olecmd.Connection = oleconn
        ''初期設定(修正)
        olecmd2.Connection = oleconn
        With olecmd
            ''-----データの追加部分-----
            .CommandText = "insert into yotei(日付,タイトル,区分,メモ1,メモ2,メモ3,処理) values(?,?,?,?,?,?,?);"
            ' Mid turns the selected Date into its string form and keeps the first 10 characters.
            ' Under a yyyy/MM/dd style short date, this drops any time part.
            .Parameters.AddWithValue("?", Mid(hidukeMonthCalendar.SelectionRange.Start, 1, 10))
            .Parameters.AddWithValue("?", taitoru.Text)
            .Parameters.AddWithValue("?", kubunmemo)
            .Parameters.AddWithValue("?", Join(memo1.Lines, vbCrLf))
            .Parameters.AddWithValue("?", memo2memo)
            .Parameters.AddWithValue("?", memo3memo)
            .Parameters.AddWithValue("?", syorimemo)
            ' Both commands are filled completely before either one runs, but only one of them is
            ' executed, chosen by kanrino below.
            With olecmd2
                ''-----データの修正部分-----
                .CommandText = "update yotei set 日付=?,タイトル=?,区分=?,メモ1=?,メモ2=?,メモ3=?,処理=? where 管理No=?;"
                .Parameters.AddWithValue("?", Mid(hidukeMonthCalendar.SelectionRange.Start, 1, 10))
                .Parameters.AddWithValue("?", taitoru.Text)
                .Parameters.AddWithValue("?", kubunmemo)
                .Parameters.AddWithValue("?", Join(memo1.Lines, vbCrLf))
                .Parameters.AddWithValue("?", memo2memo)
                .Parameters.AddWithValue("?", memo3memo)
                .Parameters.AddWithValue("?", syorimemo)
                ' 管理No is bound last because it fills the WHERE placeholder that follows the seven
                ' SET values. It is passed as the text box's string.
                .Parameters.AddWithValue("?", kanrino.Text)
                If kanrino.Text = String.Empty Then     ''「登録No.」が空白なら追加処理を行う。
                    oleconn.Open()
                    olecmd.ExecuteNonQuery()
                    oleconn.Close()
                Else
                    ' A filled 管理No means the form holds a loaded record, so that row is
                    ' overwritten in place.
                    oleconn.Open()
                    olecmd2.ExecuteNonQuery()
                    oleconn.Close()
                End If
            End With
        End With

        ' A failed insert or update keeps the form as it is.
        If Err.Number <> 0 Then
            MessageBox.Show("登録できませんでした。", "登録エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        MessageBox.Show("登録が完了しました。", "登録完了", MessageBoxButtons.OK, MessageBoxIcon.Information)


        'リストの更新
        yoteiformreset()
        ' The form is reset first, then the lists are refreshed. None of this runs if the save
        ' failed.
        listset()
        yoteiset()
        If oleconn.State = ConnectionState.Open Then
            oleconn.Close()
        End If
    End Sub

    ''入力フォームの初期化
    Private Sub yoteiformreset()
        ' Only direct children of the form are visited through Me.Controls. Text boxes and list
        ' boxes placed inside container controls are left as they are.
        On Error Resume Next
        hidukeMonthCalendar.SetDate(Today)
        For Each mycontrol As Control In Me.Controls
            ' The exact type test matches plain TextBox only, so derived boxes are not cleared.
            ' The ListBox test below uses TypeOf, which also matches derived list boxes.
            If mycontrol.GetType Is GetType(TextBox) Then
                mycontrol.Text = String.Empty
            End If
        Next
        For Each mycontrol2 As Control In Me.Controls
            If TypeOf (mycontrol2) Is ListBox Then
                ' Setting SelectedIndex 0 on a ListBox with no items raises an error, which Resume
                ' Next skips.
                CType(mycontrol2, ListBox).SelectedIndex = 0
            End If
        Next
    End Sub

    ''各ソフトのバージョン情報
    Private Sub バージョン情報VToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報VToolStripMenuItem.Click, ToolStripMenuItem7.Click, ToolStripButton6.Click
        On Error Resume Next
        ' One handler serves the menu item, a second menu item and a toolbar button. Show opens
        ' verinfo without blocking the main form.
        verinfo.Show()
    End Sub

    ''セルダブルクリック時処理
    Private Sub dataall_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dataall.CellContentDoubleClick, dataall.CellDoubleClick
        ' The handler is wired to both CellContentDoubleClick and CellDoubleClick, so a
        ' double-click on cell content can run it twice. Each run loads the same values.
        On Error Resume Next
        Dim line As Integer
        ' The row comes from the current cell, not from e.RowIndex.
        line = dataall.CurrentCell.RowIndex

        ' The date and weekday come from the calendar's selection, not from the clicked row.
        hiduke.Text = Mid(hidukeMonthCalendar.SelectionStart.ToString, 1, 10)
        youbi.Text = youbiset(Microsoft.VisualBasic.Weekday(hidukeMonthCalendar.SelectionStart))
        ' dataall's columns are read by index in this order: 0 タイトル, 1 区分, 2 メモ1, 3 処理, 4 メモ2, 5
        ' メモ3, 6 管理No. Appending "" turns a DBNull into an empty string.
        taitoru.Text = dataall.Rows(line).Cells(0).Value & ""
        kubun.Text = dataall.Rows(line).Cells(1).Value
        ' The literal text "vbcrlf" is turned back into real line breaks. This reverses the marker
        ' that the schedule export writes.
        memo1.Text = Replace(dataall.Rows(line).Cells(2).Value & "", "vbcrlf", vbCrLf)
        syori.Text = dataall.Rows(line).Cells(3).Value
        ' LTrim removes the single space that 登録 stores for an empty memo, so " " comes back as an
        ' empty box.
        memo2.Text = LTrim(Replace(dataall.Rows(line).Cells(4).Value, "vbcrlf", vbCrLf))
        memo3.Text = LTrim(Replace(dataall.Rows(line).Cells(5).Value, "vbcrlf", vbCrLf))
        ' Once kanrino is filled, the next 登録 click updates this row instead of inserting a new
        ' one.
        kanrino.Text = dataall.Rows(line).Cells(6).Value
    End Sub

    ''区分マスター１件削除処理
    Private Sub kubunmastersakujyobutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kubunmastersakujyobutton.Click
        On Error Resume Next
        ' The button is disabled at the start, and nothing in this handler turns it back on.
        kubunmastersakujyobutton.Enabled = False
        ''選択された行を特定
        Dim riline As Integer
        ' Column 0 holds the 区分 name, and the DELETE matches on that name. Every kubun row with
        ' the same name is removed together.
        riline = DataGridViewkubun.CurrentCell.RowIndex


        ' 接続 
        Dim oleconn As OleDbConnection = New OleDbConnection() 'カテゴリーマスター用
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        Dim olecmd3 As OleDbCommand  'コマンド
        olecmd3 = New OleDbCommand

        ''初期設定
        olecmd3.Connection = oleconn

        ''SQL文設定
        olecmd3.CommandText = "delete from kubun where 区分=?;"    'カテゴリー削除用
        olecmd3.Parameters.AddWithValue("?", DataGridViewkubun.Item(0, riline).Value)

        ''メッセージボックス表示してもらう
        Dim result As Object

        ' The answer is held as an Object and compared to DialogResult.Yes through late binding.
        result = MessageBox.Show("区分：「" & DataGridViewkubun.Item(0, riline).Value & "」を削除しますか？", "区分：「" & DataGridViewkubun.Item(0, riline).Value & "」削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


        If result = Windows.Forms.DialogResult.Yes Then

            oleconn.Open()
            ' The delete runs only after a Yes answer. Err is checked only on that path.
            olecmd3.ExecuteNonQuery()
            oleconn.Close()

            If Err.Number <> 0 Then
                MessageBox.Show("区分：「" & DataGridViewkubun.Item(0, riline).Value & "」を削除できませんでした。", "区分：「" & DataGridViewkubun.Item(0, riline).Value & "」削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            MessageBox.Show("区分：「" & DataGridViewkubun.Item(0, riline).Value & "」を削除しました。", "区分：「" & DataGridViewkubun.Item(0, riline).Value & "」削除完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("区分：「" & DataGridViewkubun.Item(0, riline).Value & "」は削除しません。", "区分：「" & DataGridViewkubun.Item(0, riline).Value & "」削除キャンセル", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' The refresh calls run on both the Yes and the No path.
        kubunmasterhihyouji()
        masterupdate()
        listset()
        If oleconn.State = ConnectionState.Open Then
            oleconn.Close()
        End If
    End Sub

    ''処理マスター１件削除処理
    Private Sub syorimastersakujyobutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syorimastersakujyobutton.Click
        On Error Resume Next
        ''選択された行を特定
        Dim riline As Integer
        ' Unlike the 区分 handler, this one leaves its button enabled. The row is again taken from
        ' the current cell.
        riline = DataGridViewsyori.CurrentCell.RowIndex


        ' 接続 
        Dim oleconn As OleDbConnection = New OleDbConnection() 'カテゴリーマスター用
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        Dim olecmd3 As OleDbCommand  'コマンド
        olecmd3 = New OleDbCommand

        ''初期設定
        olecmd3.Connection = oleconn

        ''SQL文設定
        olecmd3.CommandText = "delete from syori where 処理=?;"    'カテゴリー削除用
        ' Column 0 holds the 処理 name, and all syori rows with that name are deleted.
        olecmd3.Parameters.AddWithValue("?", DataGridViewsyori.Item(0, riline).Value)

        ''メッセージボックス表示してもらう
        Dim result As Object

        result = MessageBox.Show("処理：「" & DataGridViewsyori.Item(0, riline).Value & "」を削除しますか？", "処理：「" & DataGridViewsyori.Item(0, riline).Value & "」削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


        If result = Windows.Forms.DialogResult.Yes Then

            oleconn.Open()
            ' As with 区分, the DELETE runs only when the user confirmed with Yes.
            olecmd3.ExecuteNonQuery()
            oleconn.Close()

            If Err.Number <> 0 Then
                MessageBox.Show("処理：「" & DataGridViewsyori.Item(0, riline).Value & "」を削除できませんでした。", "処理：「" & DataGridViewsyori.Item(0, riline).Value & "」削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            MessageBox.Show("処理：「" & DataGridViewsyori.Item(0, riline).Value & "」を削除しました。", "処理：「" & DataGridViewsyori.Item(0, riline).Value & "」削除完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("処理：「" & DataGridViewsyori.Item(0, riline).Value & "」は削除しません。", "処理：「" & DataGridViewsyori.Item(0, riline).Value & "」削除キャンセル", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' The 処理 master view and the lists are refreshed whether or not anything was deleted.
        syorimasterhihyouji()
        masterupdate()
        listset()
        If oleconn.State = ConnectionState.Open Then
            oleconn.Close()
        End If
    End Sub

    ''スケジュールデータバックアップ処理
    Private Sub スケジュールデータToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles スケジュールデータToolStripMenuItem.Click, ToolStripMenuItem8.Click
        On Error Resume Next
        ' The progress bar runs from 0 to 4. It moves to 1 once a file is chosen, 2 after the
        ' header, 3 after the rows and 4 after close, then returns to 0.
        ToolStripProgressBar1.Minimum = 0
        ToolStripProgressBar1.Maximum = 4
        ToolStripProgressBar1.Value = 0
        ' 接続 
        Dim oleconn As OleDbConnection = New OleDbConnection()
        ' Reset clears every table in the shared dataset, so Tables(0) below is the table this
        ' query just filled.
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        '値を格納するデータセット
        dtsetbackup.Reset()

        '取り出すデータのSQL文
        Dim sqlstrsbackup As String = _
             "select yotei.管理No,yotei.日付,yotei.タイトル,yotei.区分,yotei.メモ1,yotei.メモ2,yotei.メモ3,yotei.処理" & _
             " from yotei" & _
             " order by yotei.管理No;"

        'アダプタの設定 
        oledbadpbackup = New OleDbDataAdapter(sqlstrsbackup, oleconn)
        ' データセットに値を格納
        oledbadpbackup.Fill(dtsetbackup, "backupyotei")
        'グリッドとしてVIEW!
        With Me.DataGridViewbackup
            ' Rows are written from the bound grid, not straight from the dataset, so the grid
            ' must be bound first.
            .DataSource = dtsetbackup.Tables(0)
        End With

        ''CSVファイル出力指定部
        Dim file As String = String.Empty
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog1.Filter = "CSVファイル(*.csv)|*.CSV"
        SaveFileDialog1.Title = "スケジュールデータバックアップ"

        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            file = SaveFileDialog1.FileName
        Else
            ' Cancelling leaves the grid showing the fetched rows and writes no file.
            Exit Sub
        End If


        ToolStripProgressBar1.Value = 1

        ''CSVファイル出力処理
        Dim sw1 As StreamWriter = New StreamWriter(file, False, System.Text.Encoding.Default)

        ''項目名の出力
        sw1.Write("管理No,")
        sw1.Write("日付,")
        sw1.Write("タイトル,")
        sw1.Write("区分,")
        sw1.Write("メモ1,")
        sw1.Write("メモ2,")
        sw1.Write("メモ3,")
        sw1.WriteLine("処理")

        ToolStripProgressBar1.Value = 2

        ''データ部出力
        For i As Integer = 0 To DataGridViewbackup.RowCount - 1
            ' Fields are written in the select's column order, so this order must match the header
            ' line. Text fields are quoted, a quote in them doubled, so a comma stays in its field.
            sw1.Write(DataGridViewbackup.Item(0, i).Value & ",")
            sw1.Write(DataGridViewbackup.Item(1, i).Value & ",")
            sw1.Write(CsvQuote(DataGridViewbackup.Item(2, i).Value) & ",")
            sw1.Write(CsvQuote(DataGridViewbackup.Item(3, i).Value) & ",")
            ' Line breaks inside the memos become the literal text "vbcrlf", so each record stays
            ' on one CSV line. For example, "a" & vbCrLf & "b" is written as "avbcrlfb".
            sw1.Write(CsvQuote(Replace(DataGridViewbackup.Item(4, i).Value & "", vbCrLf, "vbcrlf")) & ",")
            sw1.Write(CsvQuote(Replace(DataGridViewbackup.Item(5, i).Value & "", vbCrLf, "vbcrlf")) & ",")
            sw1.Write(CsvQuote(Replace(DataGridViewbackup.Item(6, i).Value & "", vbCrLf, "vbcrlf")) & ",")
            sw1.WriteLine(CsvQuote(DataGridViewbackup.Item(7, i).Value))
        Next i

        ToolStripProgressBar1.Value = 3

        ''csvファイルを閉じる
        sw1.Close()

        ToolStripProgressBar1.Value = 4

        ''処理完了メッセージを表示
        ' Err holds a failure to make or write the file.
        If Err.Number <> 0 Then
            ' Nothing clears Err inside this handler, so a failed Fill earlier also ends in this
            ' error message.
            MessageBox.Show("バックアップ(スケジュール)データを「" & file & "」にCSV出力できませんでした。", "CSV出力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("バックアップ(スケジュール)データを「" & file & "」にCSV出力しました。", "CSV出力完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        '切断

        If oleconn.State = ConnectionState.Open Then
            oleconn.Close()
        End If

        ' The bar is reset on every path that reaches here, success or error.
        ToolStripProgressBar1.Value = 0
    End Sub

    ''区分マスターCSV出力処理
    Private Sub 区分マスターNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 区分マスターNToolStripMenuItem.Click, ToolStripMenuItem9.Click
        ' This follows the same steps as the schedule export, with kubun rows in ナンバー order and a
        ' two-column file.
        On Error Resume Next
        ToolStripProgressBar1.Minimum = 0
        ToolStripProgressBar1.Maximum = 4
        ToolStripProgressBar1.Value = 0
        ' 接続 
        Dim oleconn As OleDbConnection = New OleDbConnection()
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        '値を格納するデータセット
        dtsetbackup.Reset()

        '取り出すデータのSQL文
        Dim sqlstrsbackup As String = _
             "select kubun.区分,kubun.ナンバー" & _
             " from kubun" & _
             " order by kubun.ナンバー;"

        'アダプタの設定 
        oledbadpbackup = New OleDbDataAdapter(sqlstrsbackup, oleconn)
        ' データセットに値を格納
        oledbadpbackup.Fill(dtsetbackup, "backupkubun")
        'グリッドとしてVIEW!
        With Me.DataGridViewbackup
            .DataSource = dtsetbackup.Tables(0)
        End With

        ''CSVファイル出力指定部
        Dim file As String = String.Empty
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog1.Filter = "CSVファイル(*.csv)|*.CSV"
        SaveFileDialog1.Title = "区分マスターバックアップ"

        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            file = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If


        ToolStripProgressBar1.Value = 1

        ''CSVファイル出力処理
        Dim sw1 As StreamWriter = New StreamWriter(file, False, System.Text.Encoding.Default)

        ''項目名の出力
        sw1.Write("区分,")
        sw1.WriteLine("ナンバー")

        ToolStripProgressBar1.Value = 2

        ''データ部出力
        For i As Integer = 0 To DataGridViewbackup.RowCount - 1
            ' Two fields per row, in the same order as the header 区分,ナンバー, 区分 quoted.
            sw1.Write(CsvQuote(DataGridViewbackup.Item(0, i).Value) & ",")
            ' ナンバー is written without quotes and ends the line.
            sw1.WriteLine(DataGridViewbackup.Item(1, i).Value)
        Next i

        ToolStripProgressBar1.Value = 3

        ''csvファイルを閉じる
        sw1.Close()

        ToolStripProgressBar1.Value = 4

        ''処理完了メッセージを表示
        ' Err holds a failure to make or write the file.
        If Err.Number <> 0 Then
            ' This message also covers a failed query, since Err is never cleared in between.
            MessageBox.Show("バックアップ(区分)データを「" & file & "」にCSV出力できませんでした。", "CSV出力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("バックアップ(区分)データを「" & file & "」にCSV出力しました。", "CSV出力完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        '切断

        If oleconn.State = ConnectionState.Open Then
            oleconn.Close()
        End If

        ToolStripProgressBar1.Value = 0
    End Sub

    ''処理マスターCSV出力処理
    Private Sub 処理マスターPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 処理マスターPToolStripMenuItem.Click, ToolStripMenuItem10.Click
        ' This follows the same steps as the 区分 export, with syori rows in ナンバー order.
        On Error Resume Next
        ToolStripProgressBar1.Minimum = 0
        ToolStripProgressBar1.Maximum = 4
        ToolStripProgressBar1.Value = 0
        ' 接続 
        Dim oleconn As OleDbConnection = New OleDbConnection()
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        '値を格納するデータセット
        dtsetbackup.Reset()

        '取り出すデータのSQL文
        Dim sqlstrsbackup As String = _
             "select syori.処理,syori.ナンバー" & _
             " from syori" & _
             " order by syori.ナンバー;"

        'アダプタの設定 
        oledbadpbackup = New OleDbDataAdapter(sqlstrsbackup, oleconn)
        ' データセットに値を格納
        oledbadpbackup.Fill(dtsetbackup, "backupsyori")
        'グリッドとしてVIEW!
        With Me.DataGridViewbackup
            .DataSource = dtsetbackup.Tables(0)
        End With

        ''CSVファイル出力指定部
        Dim file As String = String.Empty
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog1.Filter = "CSVファイル(*.csv)|*.CSV"
        SaveFileDialog1.Title = "処理マスターバックアップ"

        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            file = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If


        ToolStripProgressBar1.Value = 1

        ''CSVファイル出力処理
        Dim sw1 As StreamWriter = New StreamWriter(file, False, System.Text.Encoding.Default)

        ''項目名の出力
        sw1.Write("処理,")
        sw1.WriteLine("ナンバー")

        ToolStripProgressBar1.Value = 2

        ''データ部出力
        For i As Integer = 0 To DataGridViewbackup.RowCount - 1
            sw1.Write(CsvQuote(DataGridViewbackup.Item(0, i).Value) & ",")
            ' Two fields per row, in the same order as the header 処理,ナンバー, 処理 quoted.
            sw1.WriteLine(DataGridViewbackup.Item(1, i).Value)
        Next i

        ToolStripProgressBar1.Value = 3

        ''csvファイルを閉じる
        sw1.Close()

        ToolStripProgressBar1.Value = 4

        ''処理完了メッセージを表示
        ' Err holds a failure to make or write the file.
        If Err.Number <> 0 Then
            ' Any error since the start of the handler, including in Fill, leads to this message.
            MessageBox.Show("バックアップ(処理)データを「" & file & "」にCSV出力できませんでした。", "CSV出力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("バックアップ(処理)データを「" & file & "」にCSV出力しました。", "CSV出力完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        '切断

        If oleconn.State = ConnectionState.Open Then
            oleconn.Close()
        End If

        ' The progress bar returns to 0 only when the handler gets this far. Cancelling the dialog
        ' exits while the bar is still at 0.
        ToolStripProgressBar1.Value = 0
    End Sub

    '検索ボタン押下時処理
    Private Sub kensaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kensaku.Click
        On Error Resume Next
        Dim kubuntaitle As String
        Dim syoritaitle As String
        Dim exsqlstring As String

        ' SelectedItem is assigned to a String and stays Nothing when no item is picked.
        kubuntaitle = kubun2.SelectedItem
        syoritaitle = syori2.SelectedItem

        ' 接続 
        Dim oleconn As OleDbConnection = New OleDbConnection()
        oleconn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        '値を格納するデータセット
        dtsetkensaku.Reset()

        '取り出すデータのSQL文
        exsqlstring = "select yotei.管理No,yotei.日付,yotei.タイトル,yotei.区分,yotei.メモ1,yotei.メモ2,yotei.メモ3,yotei.処理" & _
             " from yotei" & _
             " where yotei.区分=? and yotei.処理=?" & _
             " order by yotei.日付;"

        'アダプタの設定 
        oledbadpkensaku = New OleDbDataAdapter(exsqlstring, oleconn)
        ' A missing selection becomes an empty string. Because the WHERE uses AND, both 区分 and 処理
        ' must match exactly, so an empty one matches only rows whose value is exactly empty.
        oledbadpkensaku.SelectCommand.Parameters.AddWithValue("?", If(kubuntaitle, String.Empty))
        oledbadpkensaku.SelectCommand.Parameters.AddWithValue("?", If(syoritaitle, String.Empty))
        ' データセットに値を格納
        oledbadpkensaku.Fill(dtsetkensaku, "backupkensaku")
        'グリッドとしてVIEW!
        With Me.datakensaku
            ' Results are sorted by 日付 and replace whatever an earlier search showed, since the
            ' dataset was Reset first.
            .DataSource = dtsetkensaku.Tables(0)
        End With
    End Sub
End Class
