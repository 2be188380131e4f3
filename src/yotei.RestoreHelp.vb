' Restores the schedule table and the two master tables from CSV backups, and also handles several
' form actions: opening the help PDF and the readme, searching titles, loading a search result
' into the edit fields by double-click, and replacing the database file with another one. The
' restore asks about three tables in a fixed order: schedule, then 区分, then 処理. For each, it reads
' the chosen CSV once through CsvParser and CntStr only to size the datarestore grid. It then
' reads the same file again into rows, which are inserted one at a time over a single OleDb
' connection. The datarestore grid is the shared staging area for all three tables, and the
' double-click handler depends on the column order of the search query.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Partial Public Class yotei
    Inherits System.Windows.Forms.Form

    Private Sub レストアRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles レストアRToolStripMenuItem.Click, ToolStripMenuItem11.Click
        'データのレストア(区分マスター、処理マスター、スケジュールデータ)
        Dim olecon As New OleDbConnection
        ' One connection serves all three restores; each insert opens and closes it, and Finally
        ' closes it if an exception left it open.
        olecon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"
        ' Every exception in any of the three sections lands in the single Catch, so the sections
        ' after the failing one are never offered.
        Try
            'レストアするのかメッセージボックスで確認
            Dim result1 = MessageBox.Show("スケジュールデータをバックアップから復元しますか？", _
                    "復元確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result1 = DialogResult.Yes Then
                'メッセージボックスのはいが押されたときの処理

                'このフォルダを初期表示とする
                OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                '拡張子でフィルタ（CSVファイルを選択）
                OpenFileDialog1.Filter = _
                    "CSVファイル(*.csv)|*.CSV"
                'ファイル名を空にする
                OpenFileDialog1.FileName = ""

                Dim csvfilename As String
                Dim filret As DialogResult
                filret = OpenFileDialog1.ShowDialog()
                If filret = DialogResult.OK Then
                    csvfilename = OpenFileDialog1.FileName

                    Dim sr1 As FileIO.TextFieldParser = CsvParser(csvfilename)
                    Dim colnum1 As Integer
                    ' The first line is treated as a header: quotes are stripped, commas are
                    ' counted, and one is added. For example, "a","b","c" becomes a,b,c, which has
                    ' two commas and so gives three columns; a comma inside a quoted field is
                    ' counted too.
                    colnum1 = CntStr(Replace(sr1.ReadLine, """", ""), ",") + 1

                    ' Clearing both collections drops whatever an earlier section left, so each
                    ' table starts from an empty grid.
                    datarestore.Columns.Clear()
                    datarestore.Rows.Clear()
                    Dim k As Integer
                    For k = 1 To colnum1
                        ' Columns get empty names because Rows.Add fills cells by position, so
                        ' only their count matters.
                        datarestore.Columns.Add("", "")
                    Next
                    ' ReadLine already consumed the header, so this loop reads only the data
                    ' lines.
                    Do Until sr1.EndOfData
                        Dim data1 As String()
                        data1 = sr1.ReadFields
                        datarestore.Rows.Add(data1)
                    Loop
                    sr1.Close()

                End If

                ' The rows from the first pass are discarded here, so that pass only sets the
                ' column count. The blank columns stay and the named ones are appended after them,
                ' so Rows.Add still fills the blank columns first.
                datarestore.Rows.Clear()
                With datarestore
                    .Columns.Add("日付", "日付")
                    .Columns.Add("タイトル", "タイトル")
                    .Columns.Add("区分", "区分")
                    .Columns.Add("メモ1", "メモ1")
                    .Columns.Add("メモ2", "メモ2")
                    .Columns.Add("メモ3", "メモ3")
                    .Columns.Add("処理", "処理")

                End With

                Dim filename4 As String
                Dim sr4 As FileIO.TextFieldParser
                Dim line4 As String()
                ' If the dialog was cancelled, FileName is still empty, so the parser throws
                ' and control jumps to Catch, and the later master lists are not offered.
                filename4 = OpenFileDialog1.FileName
                ' The file is opened again from its start, so this time the header line becomes
                ' row 0.
                sr4 = CsvParser(filename4)
                While sr4.EndOfData = False
                    line4 = sr4.ReadFields
                    datarestore.Rows.Add(line4)
                End While
                sr4.Close()

                Dim i4 As Integer
                ' Starts at 1 to skip row 0, the header line. For example, a header plus three
                ' data lines gives rows 0 to 3, and rows 1 to 3 are inserted.
                For i4 = 1 To datarestore.Rows.Count - 1
                    Dim strsql4 As String
                    Dim olecom4 As New OleDbCommand

                    olecom4.Connection = olecon
                    strsql4 = "insert into yotei" _
                                    & "(日付,タイトル,区分,メモ1,メモ2,メモ3,処理) values(?,?,?,?,?,?,?);"
                    olecom4.CommandText = strsql4
                    ' Cell 0 of each row is not inserted; cells 1 to 7 are bound in order to the
                    ' seven ? placeholders, since OleDb matches them by position rather than by
                    ' the name passed to AddWithValue.
                    For col4 As Integer = 1 To 7
                        olecom4.Parameters.AddWithValue("?", CStr(datarestore.Item(col4, i4).Value))
                    Next
                    ' Opening and closing around each single insert means a failure part-way
                    ' leaves the rows already inserted in the table.
                    olecon.Open()
                    olecom4.ExecuteNonQuery()
                    'リソース解放
                    olecon.Close()
                Next
                MessageBox.Show("スケジュールデータ復元が完了しました。", _
                   "スケジュールデータ復元完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                MessageBox.Show("スケジュールデータ復元はしません。", _
                   "スケジュールデータ復元キャンセル", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            'レストアするのかメッセージボックスで確認
            Dim result2 = MessageBox.Show("区分マスターをバックアップから復元しますか？", _
                    "復元確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Reached whether the schedule restore was done or declined, but not after an
            ' exception in it.
            If result2 = DialogResult.Yes Then
                'メッセージボックスのはいが押されたときの処理

                'このフォルダを初期表示とする
                OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                '拡張子でフィルタ（CSVファイルを選択）
                OpenFileDialog1.Filter = _
                    "CSVファイル(*.csv)|*.CSV"
                'ファイル名を空にする
                OpenFileDialog1.FileName = ""

                Dim csvfilename As String
                Dim filret As DialogResult
                filret = OpenFileDialog1.ShowDialog()
                ' As with the schedule file, a cancel here leaves FileName empty, the second parse
                ' fails, and the 処理 prompt is skipped.
                If filret = DialogResult.OK Then
                    csvfilename = OpenFileDialog1.FileName

                    Dim sr1 As FileIO.TextFieldParser = CsvParser(csvfilename)
                    Dim colnum1 As Integer
                    colnum1 = CntStr(Replace(sr1.ReadLine, """", ""), ",") + 1

                    datarestore.Columns.Clear()
                    datarestore.Rows.Clear()
                    Dim k As Integer
                    For k = 1 To colnum1
                        datarestore.Columns.Add("", "")
                    Next
                    Do Until sr1.EndOfData
                        Dim data1 As String()
                        data1 = sr1.ReadFields
                        datarestore.Rows.Add(data1)
                    Loop
                    sr1.Close()

                End If

                ' Only the two named columns are appended after the blank ones sized from the
                ' header.
                datarestore.Rows.Clear()
                With datarestore
                    .Columns.Add("区分", "区分")
                    .Columns.Add("ナンバー", "ナンバー")

                End With

                Dim filename2 As String
                Dim sr2 As FileIO.TextFieldParser
                Dim line2 As String()
                filename2 = OpenFileDialog1.FileName
                sr2 = CsvParser(filename2)
                While sr2.EndOfData = False
                    line2 = sr2.ReadFields
                    datarestore.Rows.Add(line2)
                End While
                sr2.Close()

                Dim i2 As Integer
                For i2 = 1 To datarestore.Rows.Count - 1
                    Dim strsql2 As String
                    Dim olecom2 As New OleDbCommand

                    olecom2.Connection = olecon
                    strsql2 = "insert into kubun" _
                                    & "(区分,ナンバー) values(?,?);"

                    olecom2.CommandText = strsql2
                    ' Unlike the schedule restore, cells 0 and 1 are inserted, so both fields of
                    ' each data line go to 区分 and ナンバー.
                    For col2 As Integer = 0 To 1
                        olecom2.Parameters.AddWithValue("?", CStr(datarestore.Item(col2, i2).Value))
                    Next
                    olecon.Open()
                    olecom2.ExecuteNonQuery()
                    'リソース解放
                    olecon.Close()
                Next
                MessageBox.Show("区分マスター復元が完了しました。", _
                   "区分マスター復元完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                MessageBox.Show("区分マスター復元はしません。", _
                   "区分マスター復元キャンセル", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            'レストアするのかメッセージボックスで確認
            Dim result3 = MessageBox.Show("処理マスターをバックアップから復元しますか？", _
                    "復元確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result3 = DialogResult.Yes Then
                'メッセージボックスのはいが押されたときの処理

                'このフォルダを初期表示とする
                OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                '拡張子でフィルタ（CSVファイルを選択）
                OpenFileDialog1.Filter = _
                    "CSVファイル(*.csv)|*.CSV"
                'ファイル名を空にする
                OpenFileDialog1.FileName = ""

                Dim csvfilename As String
                Dim filret As DialogResult
                filret = OpenFileDialog1.ShowDialog()
                If filret = DialogResult.OK Then
                    csvfilename = OpenFileDialog1.FileName

                    Dim sr1 As FileIO.TextFieldParser = CsvParser(csvfilename)
                    Dim colnum1 As Integer
                    colnum1 = CntStr(Replace(sr1.ReadLine, """", ""), ",") + 1

                    datarestore.Columns.Clear()
                    datarestore.Rows.Clear()
                    Dim k As Integer
                    For k = 1 To colnum1
                        datarestore.Columns.Add("", "")
                    Next
                    Do Until sr1.EndOfData
                        Dim data1 As String()
                        data1 = sr1.ReadFields
                        datarestore.Rows.Add(data1)
                    Loop
                    sr1.Close()

                End If

                datarestore.Rows.Clear()
                With datarestore
                    .Columns.Add("処理", "処理")
                    .Columns.Add("ナンバー", "ナンバー")

                End With

                Dim filename3 As String
                Dim sr3 As FileIO.TextFieldParser
                Dim line3 As String()
                filename3 = OpenFileDialog1.FileName
                sr3 = CsvParser(filename3)
                While sr3.EndOfData = False
                    line3 = sr3.ReadFields
                    datarestore.Rows.Add(line3)
                End While
                sr3.Close()

                Dim i3 As Integer
                ' Same shape as the 区分 restore, writing both fields of each data line after the
                ' header into syori.
                For i3 = 1 To datarestore.Rows.Count - 1
                    Dim strsql3 As String
                    Dim olecom3 As New OleDbCommand

                    olecom3.Connection = olecon
                    strsql3 = "insert into syori" _
                                    & "(処理,ナンバー) values(?,?);"

                    olecom3.CommandText = strsql3
                    For col3 As Integer = 0 To 1
                        olecom3.Parameters.AddWithValue("?", CStr(datarestore.Item(col3, i3).Value))
                    Next
                    olecon.Open()
                    olecom3.ExecuteNonQuery()
                    'リソース解放
                    olecon.Close()
                Next
                MessageBox.Show("処理マスター復元が完了しました。", _
                   "処理マスター復元完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                MessageBox.Show("処理マスター復元はしません。", _
                   "処理マスター復元キャンセル", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        Catch ex As Exception
            ' Every exception gets this same message whatever its cause, whether a cancelled
            ' dialog, an unreadable file or a failed insert.
            MessageBox.Show("バックアップファイルが違う可能性があります。" & vbCrLf & "確認して下さい。", _
                "復元エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Finally
            'データベースを閉じる
            If olecon.State = ConnectionState.Open Then
                olecon.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Counts non-overlapping occurrences of org in s, resuming the search just past each match.
    ''' For example, s = "a,b,c" and org = ",": matches at 2 and 4, then the search from 5 returns
    ''' 0, so the count is 2. The caller adds 1 to get a field count.
    ''' </summary>
    Public Function CntStr(ByVal s As String, ByVal org As String) As Long
        ' Any runtime error skips to the next statement instead of reaching the caller.
        On Error Resume Next
        Dim lngLen As Long
        Dim lngPos As Long
        Dim lngCnt As Long

        lngLen = Len(org)
        lngPos = 1
        lngCnt = 0

        Do
            lngPos = InStr(CInt(lngPos), s, org)

            If lngPos > 0 Then
                lngPos = lngPos + lngLen
                lngCnt = lngCnt + 1
            End If
        Loop While lngPos <> 0
        CntStr = lngCnt
    End Function

    ''' <summary>
    ''' A reader of a backup CSV in Encoding.Default: fields split at commas, a quoted field may
    ''' hold a comma and a doubled quote, and spaces are kept (a blank memo is one space).
    ''' </summary>
    Private Function CsvParser(ByVal filename As String) As FileIO.TextFieldParser
        Dim parser As New FileIO.TextFieldParser(filename, System.Text.Encoding.Default)
        parser.SetDelimiters(",")
        parser.TrimWhiteSpace = False
        Return parser
    End Function

    ''' <summary>
    ''' A text field as a backup CSV writes it: in quotes, a quote inside doubled, a null empty.
    ''' </summary>
    Private Function CsvQuote(ByVal value As Object) As String
        ' For example, a value a"b becomes "a""b", and a null value becomes "" because & "" turns
        ' it into an empty string first.
        CsvQuote = """" & Replace(value & "", """", """""") & """"
    End Function

    Private Sub kubunmasternarabikaebutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kubunmasternarabikaebutton.Click
    End Sub

    Private Sub syorimasternarabikaebutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syorimasternarabikaebutton.Click
    End Sub

   
    ''' <summary>
    ''' Hands the PDF in the startup folder to Process.Start; with On Error Resume Next, a missing
    ''' file or a missing viewer just leaves nothing opened.
    ''' </summary>
    Private Sub 取り扱い説明PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取り扱い説明PToolStripMenuItem.Click, 取扱説明PToolStripMenuItem.Click
        On Error Resume Next
        Dim myProcess As System.Diagnostics.Process = New System.Diagnostics.Process
        Dim s As String

        s = Application.StartupPath
        myProcess.StartInfo.FileName = s & "\yotei_v1100_toriatukai.pdf"
        myProcess.StartInfo.CreateNoWindow = True
        myProcess.Start()
    End Sub
    ''' <summary>
    ''' Wired to both double-click events, so one double-click on cell content can run it twice,
    ''' writing the same values each time.
    ''' </summary>
    Private Sub datakensaku_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datakensaku.CellContentDoubleClick, datakensaku.CellDoubleClick
        On Error Resume Next
        Dim gyou As Integer
        ' The row is taken from the current cell rather than from the event arguments.
        gyou = datakensaku.CurrentCell.RowIndex
        ' Indices follow the select list in kensaku2_Click: 0 管理No, 1 日付, 2 タイトル, 3 区分, 4 to 6 メモ1
        ' to メモ3, 7 処理.
        hiduke.Text = datakensaku.Item(1, gyou).Value
        ' Weekday turns the date text into 1 for Sunday through 7 for Saturday, and that number
        ' indexes youbiset; text that is not a date makes the line fail and be skipped.
        youbi.Text = youbiset(Weekday(hiduke.Text))
        taitoru.Text = datakensaku.Item(2, gyou).Value & ""
        kubun.Text = datakensaku.Item(3, gyou).Value
        ' Line breaks stored as the literal text vbcrlf are turned back into real line breaks, and
        ' & "" turns a null cell into an empty string.
        memo1.Text = Replace(datakensaku.Item(4, gyou).Value & "", "vbcrlf", vbCrLf)
        syori.Text = datakensaku.Item(7, gyou).Value
        ' LTrim drops leading spaces, so a memo stored as a single space shows as empty. Without &
        ' "", a null cell makes the line fail and be skipped, leaving the box with its previous
        ' text.
        memo2.Text = LTrim(Replace(datakensaku.Item(5, gyou).Value, "vbcrlf", vbCrLf))
        memo3.Text = LTrim(Replace(datakensaku.Item(6, gyou).Value, "vbcrlf", vbCrLf))
        kanrino.Text = datakensaku.Item(0, gyou).Value
    End Sub

    ''' <summary>
    ''' Same approach as the help PDF: the readme in the startup folder goes to Process.Start, and
    ''' errors are ignored.
    ''' </summary>
    Private Sub ReadmeRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadmeRToolStripMenuItem.Click, ReadmeRToolStripMenuItem1.Click
        On Error Resume Next
        Dim myProcess As System.Diagnostics.Process = New System.Diagnostics.Process
        Dim s As String

        s = Application.StartupPath
        myProcess.StartInfo.FileName = s & "\readme.txt"
        myProcess.StartInfo.CreateNoWindow = True
        myProcess.Start()

    End Sub

    Private Sub kensaku2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kensaku2.Click
        On Error Resume Next
        Dim sword As String = taitoru2.Text
        Dim oledbcon As OleDbConnection
        oledbcon = New OleDbConnection
        oledbcon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"
        ' Reset removes the previous result table, so Tables(0) below is always the new search
        ' result.
        dtsetkensaku.Reset()
        Dim strsql As String = "select yotei.管理No,yotei.日付,yotei.タイトル,yotei.区分,yotei.メモ1,yotei.メモ2,yotei.メモ3,yotei.処理 from yotei where yotei.タイトル like ? order by yotei.日付;"

        oledbadpkensaku = New OleDbDataAdapter(strsql, oledbcon)
        ' The term is wrapped in % wildcards and bound as a value rather than spliced into the
        ' SQL. For example, 会議 becomes %会議%, which matches any title containing it. A % or _ typed
        ' by the user also acts as a wildcard.
        oledbadpkensaku.SelectCommand.Parameters.AddWithValue("?", "%" & sword & "%")
        ' Fill opens the closed connection itself and closes it again afterwards.
        oledbadpkensaku.Fill(dtsetkensaku, "taitorukensaku")
        datakensaku.DataSource = dtsetkensaku.Tables(0)

    End Sub

    Private Sub 旧バージョンデータ取込ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 旧バージョンデータ取込ToolStripMenuItem.Click, ToolStripMenuItem12.Click
        On Error Resume Next
        Dim myResult As Object
        myResult = MessageBox.Show("旧バージョンデータ取込を実行しますか？" & vbCrLf & _
                                   "現在のデータベースに追加されますので注意して下さい。", _
                                   "旧バージョンデータ取込確認", _
                                   MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Warning, _
                                   MessageBoxDefaultButton.Button2)

        ' myResult is Object but still compares against the DialogResult value.
        If myResult = Windows.Forms.DialogResult.Yes Then
            '"はい"が選ばれたとき
            Dim filename1 As String
            Dim filename2 As String
            'このフォルダを初期表示とする
            OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            '拡張子でフィルタ（mdbファイルを選択）
            OpenFileDialog1.Filter = _
            "mdbファイル(*.mdb)|*.MDB"

            'ファイル名を空にする
            OpenFileDialog1.FileName = ""

            ' A cancelled dialog ends the handler with no message.
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                filename1 = Application.StartupPath & "\yotei.mdb"
                filename2 = OpenFileDialog1.FileName
                ' With overwrite set to True, the chosen .mdb replaces yotei.mdb in the startup
                ' folder as a whole copy, instead of being merged row by row.
                My.Computer.FileSystem.CopyFile(filename2, filename1, True)

                ' Err.Number is only meaningful because On Error Resume Next let a failed copy
                ' fall through to this check.
                If Err.Number <> 0 Then
                    MessageBox.Show("旧バージョンデータ取込ができませんでした。", _
                         "旧バージョンデータ取込エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                MessageBox.Show("旧バージョンデータ取込が完了しました。", _
                     "旧バージョンデータ取込完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Else
            '"いいえ"が選ばれたとき
            MessageBox.Show("旧バージョンデータ取込は実行しません。", _
                 "旧バージョンデータ取込キャンセル", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
End Class
