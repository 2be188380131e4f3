' Drives a schedule form in which the month calendar's selected day opens a six-day window. Each
' day's entries are read from the yotei table of a Jet database and packed as text into two
' three-column grids: days one to three go in the first grid and days four to six in the second.
' Two master lists, 区分 and 処理, are read into their own grids, and those grids feed four drop-down
' lists, so masterupdate must run before listset. Loading the form and every calendar change go
' through yoteiset, which stores the six dates in the SELECTG fields that gridset then queries
' with. Each method starts with On Error Resume Next, so a failing statement is skipped and the
' following ones still run.
Partial Public Class yotei
    Inherits System.Windows.Forms.Form

#Region "yotei_Load"
    Private Sub yotei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' The master grids are filled first because listset copies its drop-down items from them.
        Call masterupdate()

        Call listset()

        ' The master tab starts hidden, so the show item is enabled and the hide item disabled;
        ' the two menu handlers below keep this pair opposite.
        mastertab.Visible = False
        マスター表示MToolStripMenuItem.Enabled = True
        マスター非表示UToolStripMenuItem.Enabled = False

        ' Builds the six-day view for the calendar's initial selection.
        Call yoteiset()

    End Sub
#End Region


#Region "dateitizinset"
    Private Sub yoteiset()
        On Error Resume Next

        ' The first 10 characters of the date's text are the date alone only when the culture
        ' writes it as yyyy/MM/dd followed by the time; gridset uses this text as the prefix for
        ' the all-entries query.
        hiduke.Text = Mid(hidukeMonthCalendar.SelectionStart.ToString, 1, 10)

        ' Weekday with vbSunday numbers Sunday as 1 through Saturday as 7, and youbiset turns that
        ' number into the label.
        youbi.Text = youbiset(Weekday(hidukeMonthCalendar.SelectionStart, vbSunday))

        ' Columns and rows are rebuilt from scratch on every call so the headers follow the newly
        ' selected dates.
        yoteidatagridview1.Columns.Clear()
        yoteidatagridview1.Rows.Clear()

        yoteidatagridview2.Columns.Clear()
        yoteidatagridview2.Rows.Clear()


        Dim sg1, sg2, sg3, sg4, sg5, sg6, s1, s2, s3, s4, s5, s6 As String


        '選択範囲の先頭と日付部分だけで表示
        sg1 = Mid(hidukeMonthCalendar.SelectionRange.Start, 1, 10)
        ' Each day is one day after the previous one, so sg1 to sg6 cover six consecutive days;
        ' assigning the Date result to a String stores its text form, which CDate reads back on
        ' the next line.
        sg2 = DateAdd(DateInterval.Day, 1, CDate(sg1))
        sg3 = DateAdd(DateInterval.Day, 1, CDate(sg2))
        sg4 = DateAdd(DateInterval.Day, 1, CDate(sg3))
        sg5 = DateAdd(DateInterval.Day, 1, CDate(sg4))
        sg6 = DateAdd(DateInterval.Day, 1, CDate(sg5))


        ' Each of the six day labels comes from its own helper, which is given that day's 1
        ' (Sunday) to 7 (Saturday) number.
        s1 = youbiset1(Weekday(sg1, vbSunday))
        s2 = youbiset2(Weekday(sg2, vbSunday))
        s3 = youbiset3(Weekday(sg3, vbSunday))
        s4 = youbiset4(Weekday(sg4, vbSunday))
        s5 = youbiset5(Weekday(sg5, vbSunday))
        s6 = youbiset6(Weekday(sg6, vbSunday))


        ' SELECTG1 to SELECTG6 keep the six dates as class state that gridset reads, so they must
        ' be set before gridset runs.
        SELECTG1 = CDate(sg1)
        SELECTG2 = CDate(sg2)
        SELECTG3 = CDate(sg3)
        SELECTG4 = CDate(sg4)
        SELECTG5 = CDate(sg5)
        SELECTG6 = CDate(sg6)


        ' Each header is the date text followed by its day label.
        yoteidatagridview1.Columns.Add("c1", sg1 & s1)
        yoteidatagridview1.Columns.Add("c2", sg2 & s2)
        yoteidatagridview1.Columns.Add("c3", sg3 & s3)

        yoteidatagridview1.Columns(0).Width = 200
        yoteidatagridview1.Columns(1).Width = 200
        yoteidatagridview1.Columns(2).Width = 200

        ' A single tall row holds each day's whole list in one cell, so gridset writes to row 0
        ' only.
        yoteidatagridview1.Rows.Add(1)

        yoteidatagridview1.Rows(0).Height = 140

        ' The second grid repeats the layout for days four to six.
        yoteidatagridview2.Columns.Add("c4", sg4 & s4)
        yoteidatagridview2.Columns.Add("c5", sg5 & s5)
        yoteidatagridview2.Columns.Add("c6", sg6 & s6)

        yoteidatagridview2.Columns(0).Width = 200
        yoteidatagridview2.Columns(1).Width = 200
        yoteidatagridview2.Columns(2).Width = 200

        yoteidatagridview2.Rows.Add(1)

        yoteidatagridview2.Rows(0).Height = 140


        ' The first grid's current cell is set to its first day and the second grid's to its last
        ' day.
        yoteidatagridview1.CurrentCell = yoteidatagridview1.Item(0, 0)
        yoteidatagridview2.CurrentCell = yoteidatagridview2.Item(2, 0)

        ' gridset must come last because it needs the columns and row built above and the SELECTG
        ' dates.
        gridset()
    End Sub
#End Region

#Region "gridset"
    ''' <summary>
    ''' Runs seven queries on the yotei table: one for hiduke.Text, bound to dataall, then one for
    ''' each SELECTG date. Each per-day result is bound to gridsetview, read back row by row into
    ''' text, and written to that day's cell. DataAdapter.Fill opens and closes a closed connection
    ''' by itself, so no connection is opened here.
    ''' </summary>
    Private Sub gridset()
        On Error Resume Next

        Dim connection As New System.Data.OleDb.OleDbConnection

        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        'オールデータテーブル
        Dim selsetall, sg1, sg2, sg3, sg4, sg5, sg6 As String

        ' Reset drops the previous tables so that Tables(0) is always the result just filled; the
        ' same step comes before each per-day query.
        dtsetgridsetall.Reset()

        ' 日付 is matched with LIKE and a trailing %, so every entry whose 日付 text begins with the
        ' date string is returned whatever follows it, in 管理No order.
        selsetall = "select yotei.タイトル,yotei.区分,yotei.メモ1,yotei.処理,yotei.メモ2,yotei.メモ3,yotei.管理No from yotei where yotei.日付 like ? order by yotei.管理No;"

        oledbadpgridsetall = New System.Data.OleDb.OleDbDataAdapter(selsetall, connection)
        ' The ? placeholder is positional in OLE DB, so the parameter name has no effect on
        ' matching.
        oledbadpgridsetall.SelectCommand.Parameters.AddWithValue("@hiduke", hiduke.Text & "%")

        oledbadpgridsetall.Fill(dtsetgridsetall, "gridsetall")

        dataall.DataSource = dtsetgridsetall.Tables(0)

        'アルファセットA
        dtsetgridset.Reset()

        sg1 = "select yotei.タイトル,yotei.区分,yotei.メモ1,yotei.処理,yotei.メモ2,yotei.メモ3,yotei.管理No from yotei where yotei.日付 like ? order by yotei.管理No;"

        oledbadpgridset = New System.Data.OleDb.OleDbDataAdapter(sg1, connection)
        ' Concatenating the SELECTG date with % converts it to its text form, which must begin the
        ' same way as the stored 日付 text for any row to match.
        oledbadpgridset.SelectCommand.Parameters.AddWithValue("@hiduke", SELECTG1 & "%")

        oledbadpgridset.Fill(dtsetgridset, "gridset")

        ' gridsetview acts as the read buffer for each day in turn, and the loop below reads its
        ' cells by position: column 0 is タイトル, 1 is 区分, 2 is メモ1 and 3 is 処理.
        gridsetview.DataSource = dtsetgridset.Tables(0)

        Dim gridset1 As Integer, basic1 As String
        ' A day with no entries leaves basic1 empty, which blanks that day's cell.
        basic1 = ""

        For gridset1 = 0 To gridsetview.RowCount - 1
            ' Each appointment becomes one line: the first 10 characters of タイトル, then 区分, then
            ' the first 10 characters of メモ1 with line breaks turned into spaces, then 処理, with
            ' full-width colons between and a blank line after. & "" reads a null as empty text.
            basic1 = basic1 & Mid(gridsetview.Item(0, gridset1).Value & "", 1, 10) & "：" & gridsetview.Item(1, gridset1).Value & "：" & Mid(Replace(gridsetview.Item(2, gridset1).Value & "", vbCrLf, " "), 1, 10) & "：" & gridsetview.Item(3, gridset1).Value & vbCr & vbLf & vbCr & vbLf
        Next

        ' Day one's text goes into the first column of the first grid.
        yoteidatagridview1.Item(0, 0).Value = basic1

        'アルファセットB

        dtsetgridset.Reset()

        ' Days two to six repeat the day-one steps and differ only in the SELECTG date and the
        ' target cell.
        sg2 = "select yotei.タイトル,yotei.区分,yotei.メモ1,yotei.処理,yotei.メモ2,yotei.メモ3,yotei.管理No from yotei where yotei.日付 like ? order by yotei.管理No;"

        oledbadpgridset = New System.Data.OleDb.OleDbDataAdapter(sg2, connection)
        oledbadpgridset.SelectCommand.Parameters.AddWithValue("@hiduke", SELECTG2 & "%")

        oledbadpgridset.Fill(dtsetgridset, "gridset")

        gridsetview.DataSource = dtsetgridset.Tables(0)

        Dim gridset2 As Integer, basic2 As String
        basic2 = ""

        For gridset2 = 0 To gridsetview.RowCount - 1
            basic2 = basic2 & Mid(gridsetview.Item(0, gridset2).Value & "", 1, 10) & "：" & gridsetview.Item(1, gridset2).Value & "：" & Mid(Replace(gridsetview.Item(2, gridset2).Value & "", vbCrLf, " "), 1, 10) & "：" & gridsetview.Item(3, gridset2).Value & vbCr & vbLf & vbCr & vbLf
        Next

        ' Day two's text goes into the second column of the first grid.
        yoteidatagridview1.Item(1, 0).Value = basic2

        'アルファセットC

        dtsetgridset.Reset()

        sg3 = "select yotei.タイトル,yotei.区分,yotei.メモ1,yotei.処理,yotei.メモ2,yotei.メモ3,yotei.管理No from yotei where yotei.日付 like ? order by yotei.管理No;"

        oledbadpgridset = New System.Data.OleDb.OleDbDataAdapter(sg3, connection)
        oledbadpgridset.SelectCommand.Parameters.AddWithValue("@hiduke", SELECTG3 & "%")

        oledbadpgridset.Fill(dtsetgridset, "gridset")

        gridsetview.DataSource = dtsetgridset.Tables(0)

        Dim gridset3 As Integer, basic3 As String
        basic3 = ""

        For gridset3 = 0 To gridsetview.RowCount - 1
            basic3 = basic3 & Mid(gridsetview.Item(0, gridset3).Value & "", 1, 10) & "：" & gridsetview.Item(1, gridset3).Value & "：" & Mid(Replace(gridsetview.Item(2, gridset3).Value & "", vbCrLf, " "), 1, 10) & "：" & gridsetview.Item(3, gridset3).Value & vbCr & vbLf & vbCr & vbLf
        Next

        ' Day three's text goes into the last column of the first grid.
        yoteidatagridview1.Item(2, 0).Value = basic3

        'ガンマセットA
        dtsetgridset.Reset()

        sg4 = "select yotei.タイトル,yotei.区分,yotei.メモ1,yotei.処理,yotei.メモ2,yotei.メモ3,yotei.管理No from yotei where yotei.日付 like ? order by yotei.管理No;"

        oledbadpgridset = New System.Data.OleDb.OleDbDataAdapter(sg4, connection)
        oledbadpgridset.SelectCommand.Parameters.AddWithValue("@hiduke", SELECTG4 & "%")

        oledbadpgridset.Fill(dtsetgridset, "gridset")

        gridsetview.DataSource = dtsetgridset.Tables(0)

        Dim gridset4 As Integer, basic4 As String
        basic4 = ""

        For gridset4 = 0 To gridsetview.RowCount - 1
            basic4 = basic4 & Mid(gridsetview.Item(0, gridset4).Value & "", 1, 10) & "：" & gridsetview.Item(1, gridset4).Value & "：" & Mid(Replace(gridsetview.Item(2, gridset4).Value & "", vbCrLf, " "), 1, 10) & "：" & gridsetview.Item(3, gridset4).Value & vbCr & vbLf & vbCr & vbLf
        Next

        ' Day four's text goes into the first column of the second grid.
        yoteidatagridview2.Item(0, 0).Value = basic4

        'ガンマセットB
        dtsetgridset.Reset()

        sg5 = "select yotei.タイトル,yotei.区分,yotei.メモ1,yotei.処理,yotei.メモ2,yotei.メモ3,yotei.管理No from yotei where yotei.日付 like ? order by yotei.管理No;"

        oledbadpgridset = New System.Data.OleDb.OleDbDataAdapter(sg5, connection)
        oledbadpgridset.SelectCommand.Parameters.AddWithValue("@hiduke", SELECTG5 & "%")

        oledbadpgridset.Fill(dtsetgridset, "gridset")

        gridsetview.DataSource = dtsetgridset.Tables(0)

        Dim gridset5 As Integer, basic5 As String
        basic5 = ""

        For gridset5 = 0 To gridsetview.RowCount - 1
            basic5 = basic5 & Mid(gridsetview.Item(0, gridset5).Value & "", 1, 10) & "：" & gridsetview.Item(1, gridset5).Value & "：" & Mid(Replace(gridsetview.Item(2, gridset5).Value & "", vbCrLf, " "), 1, 10) & "：" & gridsetview.Item(3, gridset5).Value & vbCr & vbLf & vbCr & vbLf
        Next

        ' Day five's text goes into the middle column of the second grid.
        yoteidatagridview2.Item(1, 0).Value = basic5

        'ガンマセットC

        dtsetgridset.Reset()

        sg6 = "select yotei.タイトル,yotei.区分,yotei.メモ1,yotei.処理,yotei.メモ2,yotei.メモ3,yotei.管理No from yotei where yotei.日付 like ? order by yotei.管理No;"

        oledbadpgridset = New System.Data.OleDb.OleDbDataAdapter(sg6, connection)
        oledbadpgridset.SelectCommand.Parameters.AddWithValue("@hiduke", SELECTG6 & "%")

        oledbadpgridset.Fill(dtsetgridset, "gridset")

        gridsetview.DataSource = dtsetgridset.Tables(0)

        Dim gridset6 As Integer, basic6 As String
        basic6 = ""

        For gridset6 = 0 To gridsetview.RowCount - 1
            basic6 = basic6 & Mid(gridsetview.Item(0, gridset6).Value & "", 1, 10) & "：" & gridsetview.Item(1, gridset6).Value & "：" & Mid(Replace(gridsetview.Item(2, gridset6).Value & "", vbCrLf, " "), 1, 10) & "：" & gridsetview.Item(3, gridset6).Value & vbCr & vbLf & vbCr & vbLf
        Next

        ' Day six's text goes into the last column of the second grid.
        yoteidatagridview2.Item(2, 0).Value = basic6

    End Sub
#End Region


#Region "listset"
    ''' <summary>
    ''' Copies column 0 of the master grids (区分 and 処理, per masterupdate's queries) into two
    ''' drop-down lists each. The lists are cleared first so repeated calls do not duplicate items,
    ''' and because only the grids are read, the lists show whatever masterupdate last loaded.
    ''' </summary>
    Private Sub listset()
        On Error Resume Next

        Dim kubunrec, syorirec As Integer

        kubun.Items.Clear()
        kubun2.Items.Clear()

        For kubunrec = 0 To DataGridViewkubun.RowCount - 1
            kubun.Items.Add(DataGridViewkubun.Item(0, kubunrec).Value)
            kubun2.Items.Add(DataGridViewkubun.Item(0, kubunrec).Value)
        Next kubunrec

        syori.Items.Clear()
        syori2.Items.Clear()

        For syorirec = 0 To DataGridViewsyori.RowCount - 1
            syori.Items.Add(DataGridViewsyori.Item(0, syorirec).Value)
            syori2.Items.Add(DataGridViewsyori.Item(0, syorirec).Value)
        Next syorirec

    End Sub
#End Region

#Region "その他ボタン制御"
    ''' <summary>
    ''' A calendar change refreshes the drop-down lists and rebuilds the six-day view; the master
    ''' tables are not re-read here.
    ''' </summary>
    Private Sub hidukeMonthCalendar_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles hidukeMonthCalendar.DateChanged
        On Error Resume Next

        Call listset()

        Call yoteiset()

    End Sub


    ''' <summary>
    ''' Three controls share this handler, which shows the master tab and swaps the menu pair.
    ''' </summary>
    Private Sub マスター表示MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マスター表示MToolStripMenuItem.Click, ToolStripMenuItem5.Click, ToolStripButton4.Click
        On Error Resume Next

        mastertab.Visible = True
        マスター表示MToolStripMenuItem.Enabled = False
        マスター非表示UToolStripMenuItem.Enabled = True

        ' Each delete button is enabled only when its master has rows; the counts come from the
        ' grids as they stand, because masterupdate runs after this check.
        If DataGridViewkubun.RowCount > 0 Then
            kubunmastersakujyobutton.Enabled = True
        Else
            kubunmastersakujyobutton.Enabled = False
        End If

        If DataGridViewsyori.RowCount > 0 Then
            syorimastersakujyobutton.Enabled = True
        Else
            syorimastersakujyobutton.Enabled = False
        End If

        ' Re-reads both masters so the tab shows current data.
        Call masterupdate()

    End Sub

    ''' <summary>
    ''' Hides the master tab and restores the menu pair to its starting state.
    ''' </summary>
    Private Sub マスター非表示UToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マスター非表示UToolStripMenuItem.Click, ToolStripMenuItem6.Click, ToolStripButton5.Click
        On Error Resume Next

        mastertab.Visible = False
        マスター表示MToolStripMenuItem.Enabled = True
        マスター非表示UToolStripMenuItem.Enabled = False

    End Sub

    ''' <summary>
    ''' Three controls share this close handler.
    ''' </summary>
    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click, ToolStripMenuItem1.Click, ToolStripButton2.Click
        On Error Resume Next

        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the 区分 group and hides the 処理 group, so only one master editor is visible at a time.
    ''' </summary>
    Private Sub 区分マスターKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 区分マスターKToolStripMenuItem.Click, ToolStripMenuItem3.Click, ToolStripButton1.Click
        On Error Resume Next

        kubunmasteradd.Focus()

        kubunmastergroup.Visible = True
        syorimastergroup.Visible = False

    End Sub

    ''' <summary>
    ''' The mirror of the 区分 handler: it shows the 処理 group and hides the 区分 group.
    ''' </summary>
    Private Sub 処理マスターSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 処理マスターSToolStripMenuItem.Click, ToolStripMenuItem4.Click, ToolStripButton3.Click
        On Error Resume Next

        syorimasteradd.Focus()

        kubunmastergroup.Visible = False
        syorimastergroup.Visible = True

    End Sub

#End Region

#Region "区分ボタン制御"
    Private Sub kubunmasterunviewbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kubunmasterunviewbutton.Click
        On Error Resume Next

        Call kubunmasterhihyouji()

    End Sub

    ''' <summary>
    ''' Shared by the hide button and the add handler, which closes the group after a successful
    ''' insert.
    ''' </summary>
    Private Sub kubunmasterhihyouji()
        On Error Resume Next

        kubunmastergroup.Visible = False

    End Sub

#End Region

#Region "処理ボタン制御"
    Private Sub syorimasterunviewbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syorimasterunviewbutton.Click
        On Error Resume Next

        Call syorimasterhihyouji()

    End Sub

    ''' <summary>
    ''' Hides the 処理 editor group; the 処理 hide button calls it.
    ''' </summary>
    Private Sub syorimasterhihyouji()
        On Error Resume Next

        syorimastergroup.Visible = False

    End Sub

#End Region

#Region "区分マスター更新"

    ''' <summary>
    ''' Reloads the 区分 and 処理 tables into their grids in ナンバー order. Column 0 holds the name that
    ''' listset reads and column 1 the ナンバー that the add handler reads.
    ''' </summary>
    Private Sub masterupdate()
        On Error Resume Next

        Dim selkubun, selsyori As String

        ' Both sets are reset so that Tables(0) is the newly filled table each time.
        dtsetkubun.Reset()

        dtsetsyori.Reset()

        Dim connection As New System.Data.OleDb.OleDbConnection

        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        selkubun = "select kubun.区分,kubun.ナンバー from kubun order by kubun.ナンバー;"

        oledbadpkubun = New System.Data.OleDb.OleDbDataAdapter(selkubun, connection)

        oledbadpkubun.Fill(dtsetkubun, "kubun")

        DataGridViewkubun.DataSource = dtsetkubun.Tables(0)

        selsyori = "select syori.処理,syori.ナンバー from syori order by syori.ナンバー;"

        oledbadpsyori = New System.Data.OleDb.OleDbDataAdapter(selsyori, connection)

        oledbadpsyori.Fill(dtsetsyori, "syori")

        DataGridViewsyori.DataSource = dtsetsyori.Tables(0)

    End Sub

    ''' <summary>
    ''' Inserts the typed 区分 into the kubun table, reports the result, and on success refreshes the
    ''' masters and drop-down lists.
    ''' </summary>
    Private Sub kubunmasteraddbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kubunmasteraddbutton.Click
        On Error Resume Next

        ' The new ナンバー is the last row's ナンバー (the grid is in ナンバー order) plus one, and an
        ' empty table gives 1, so new entries sort last.
        Dim lastkubunrecord As Integer = DataGridViewkubun.RowCount

        Dim idormax As Integer

        If lastkubunrecord = 0 Then
            idormax = 1
        Else
            ' The grid is in ナンバー order from masterupdate, so with ナンバー values 1, 2 and 5 the new
            ' entry gets 6.
            idormax = DataGridViewkubun.Item(1, lastkubunrecord - 1).Value + 1
        End If
        Dim connection As New System.Data.OleDb.OleDbConnection

        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\yotei.mdb"

        Dim cmd As New System.Data.OleDb.OleDbCommand

        cmd.Connection = connection

        ' The values are bound in the same order as the ? marks: the name first, then the ナンバー.
        cmd.CommandText = "insert into kubun(区分,ナンバー) values(?,?);"
        cmd.Parameters.AddWithValue("@kubun", kubunmasteradd.Text)
        cmd.Parameters.AddWithValue("@number", idormax)

        ' Unlike the Fill calls, ExecuteNonQuery needs the connection opened explicitly.
        connection.Open()

        cmd.ExecuteNonQuery()

        connection.Close()

        ' Err keeps any error raised since On Error Resume Next at the top of this handler, so
        ' this one check covers the ナンバー lookup, the open and the insert; on failure the typed
        ' text is left in place.
        If Err.Number <> 0 Then
            MessageBox.Show("区分：「" & kubunmasteradd.Text & "」を追加できませんでした。", "区分：「" & kubunmasteradd.Text & "」追加エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        MessageBox.Show("区分：「" & kubunmasteradd.Text & "」を追加しました。", "区分：「" & kubunmasteradd.Text & "」追加完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' The entry box is cleared only after a successful insert.
        kubunmasteradd.Text = String.Empty

        Call kubunmasterhihyouji()

        ' masterupdate must come before listset so that the drop-down lists receive the new 区分.
        Call masterupdate()

        Call listset()

        ' The connection was already closed after the insert; this check closes it only if it is
        ' still open.
        If connection.State = ConnectionState.Open Then
            connection.Close()
        End If

    End Sub

#End Region

End Class
