''' <summary>
''' Jobs 7 to 9 of JOBS.md: the master view, and the 区分 and 処理 masters.
''' </summary>
Module MasterTests

    ' Job 7: マスター表示 / 非表示 in the menu, the context menu and the toolbar show and hide the
    ' master tabs, enable the other menu item, and showing reloads the masters.
    Public Sub MasterView_ShowsReloadedAndHides()
        ' Opening the form before AddMasters makes it load with empty masters, so the grids can
        ' only show 仕事/私用 and 未/済 if showing the master view reloads them.
        Dim form As yotei = Open()
        AddMasters()
        ' The menu item, the context-menu item and the toolbar button share an index in shows and
        ' hides, so each round shows and then hides through one path and the next round starts
        ' hidden.
        Dim shows() As ToolStripItem = {form.マスター表示MToolStripMenuItem, form.ToolStripMenuItem5, form.ToolStripButton4}
        Dim hides() As ToolStripItem = {form.マスター非表示UToolStripMenuItem, form.ToolStripMenuItem6, form.ToolStripButton5}
        For i As Integer = 0 To 2
            shows(i).PerformClick()
            ' Joining the three Booleans into text checks the tab's visibility and both menu
            ' items' Enabled in one comparison; showing must swap which menu item is enabled.
            Same("True False True", String.Join(" ", form.mastertab.Visible, form.マスター表示MToolStripMenuItem.Enabled, form.マスター非表示UToolStripMenuItem.Enabled))
            Same({"仕事", "私用"}, Column(form.DataGridViewkubun, 0))
            Same({"未", "済"}, Column(form.DataGridViewsyori, 0))
            hides(i).PerformClick()
            Same("False True False", String.Join(" ", form.mastertab.Visible, form.マスター表示MToolStripMenuItem.Enabled, form.マスター非表示UToolStripMenuItem.Enabled))
        Next
    End Sub

    ' Job 8: 区分マスター in the menu, the context menu and the toolbar shows its setting group;
    ' 追加 inserts with ナンバー = the last + 1 and refreshes the lists; 非表示 hides the group; the
    ' selected 区分 is deleted after はい and kept after いいえ. A rejected insert or delete says so
    ' and changes nothing.
    Public Sub KubunMaster_AddsAndDeletes()
        AddMasters()
        Dim form As yotei = Open()
        For Each item As ToolStripItem In {form.区分マスターKToolStripMenuItem, form.ToolStripMenuItem3, form.ToolStripButton1}
            ' The 処理 group is made visible before each click so the check proves the click hides
            ' it, not that it was hidden already.
            form.syorimastergroup.Visible = True
            item.PerformClick()
            Same("True False", form.kubunmastergroup.Visible & " " & form.syorimastergroup.Visible)
        Next
        form.kubunmasterunviewbutton.PerformClick()
        Same(False, form.kubunmastergroup.Visible)

        ' The group, just hidden, is shown again so the add runs from the visible group as a user
        ' would use it.
        form.区分マスターKToolStripMenuItem.PerformClick()
        form.kubunmasteradd.Text = "会議"
        ' The trigger makes SQLite abort every insert into kubun, which drives the add handler
        ' into its error message; the table must still hold only the two rows from AddMasters and
        ' the typed 会議 must stay in the box.
        Execute("create trigger refuse before insert on kubun begin select raise(abort, 'refused'); end;")
        Same({"区分：「会議」追加エラー：区分：「会議」を追加できませんでした。"}, Answering(AddressOf form.kubunmasteraddbutton.PerformClick, Answer(DialogResult.OK)))
        Same("2 会議", Rows("select * from kubun").Count & " " & form.kubunmasteradd.Text)
        Execute("drop trigger refuse;")
        Same({"区分：「会議」追加完了：区分：「会議」を追加しました。"}, Answering(AddressOf form.kubunmasteraddbutton.PerformClick, Answer(DialogResult.OK)))
        ' 会議 gets ナンバー 3 because the last ナンバー is 2 and an add takes the last plus one.
        Same({"仕事,1", "私用,2", "会議,3"}, Rows("select * from kubun order by ナンバー"))
        ' Concatenating Visible with the box's text gives just "False" only when the group is
        ' hidden and the box has been emptied.
        Same("False", form.kubunmastergroup.Visible & form.kubunmasteradd.Text)
        Same({"仕事", "私用", "会議"}, Items(form.kubun))
        Same({"仕事", "私用", "会議"}, Items(form.kubun2))

        form.マスター表示MToolStripMenuItem.PerformClick()
        ' The master view is shown so the grid holds the current rows; row 1 is 私用, the second by
        ' ナンバー.
        form.DataGridViewkubun.CurrentCell = form.DataGridViewkubun.Item(0, 1)
        ' The delete goes through the handler named kubunmastersakujyobutton_Click; いいえ to the
        ' question and OK to the cancel message must leave all three rows.
        Same({"区分：「私用」削除確認：区分：「私用」を削除しますか？", "区分：「私用」削除キャンセル：区分：「私用」は削除しません。"},
             Answering(Sub() CallHandler(form, "kubunmastersakujyobutton_Click"), Answer(DialogResult.No), Answer(DialogResult.OK)))
        Same(3, Rows("select * from kubun").Count)
        ' The selection is set again before each attempt so every delete targets 私用, whatever the
        ' previous attempt left selected.
        form.DataGridViewkubun.CurrentCell = form.DataGridViewkubun.Item(0, 1)
        Execute("create trigger refuse before delete on kubun begin select raise(abort, 'refused'); end;")
        Same({"区分：「私用」削除確認：区分：「私用」を削除しますか？", "区分：「私用」削除エラー：区分：「私用」を削除できませんでした。"},
             Answering(Sub() CallHandler(form, "kubunmastersakujyobutton_Click"), Answer(DialogResult.Yes), Answer(DialogResult.OK)))
        Same(3, Rows("select * from kubun").Count)
        Execute("drop trigger refuse;")
        form.DataGridViewkubun.CurrentCell = form.DataGridViewkubun.Item(0, 1)
        Same({"区分：「私用」削除確認：区分：「私用」を削除しますか？", "区分：「私用」削除完了：区分：「私用」を削除しました。"},
             Answering(Sub() CallHandler(form, "kubunmastersakujyobutton_Click"), Answer(DialogResult.Yes), Answer(DialogResult.OK)))
        ' Deleting 私用 leaves a gap: the other rows keep ナンバー 1 and 3 and nothing is renumbered.
        Same({"仕事,1", "会議,3"}, Rows("select * from kubun order by ナンバー"))
        Same({"仕事", "会議"}, Items(form.kubun))
    End Sub

    ' Job 9: the same for the 処理 master.
    Public Sub SyoriMaster_AddsAndDeletes()
        AddMasters()
        Dim form As yotei = Open()
        For Each item As ToolStripItem In {form.処理マスターSToolStripMenuItem, form.ToolStripMenuItem4, form.ToolStripButton3}
            ' The 区分 group is made visible before each click so the check proves each 処理 entry
            ' point hides it.
            form.kubunmastergroup.Visible = True
            item.PerformClick()
            Same("False True", form.kubunmastergroup.Visible & " " & form.syorimastergroup.Visible)
        Next
        form.syorimasterunviewbutton.PerformClick()
        Same(False, form.syorimastergroup.Visible)

        form.処理マスターSToolStripMenuItem.PerformClick()
        form.syorimasteradd.Text = "保留"
        ' As with 区分, the trigger makes the insert fail so the count must stay 2 and 保留 stay
        ' typed.
        Execute("create trigger refuse before insert on syori begin select raise(abort, 'refused'); end;")
        Same({"処理：「保留」追加エラー：処理：「保留」を追加できませんでした。"}, Answering(AddressOf form.syorimasteraddbutton.PerformClick, Answer(DialogResult.OK)))
        Same("2 保留", Rows("select * from syori").Count & " " & form.syorimasteradd.Text)
        Execute("drop trigger refuse;")
        Same({"処理：「保留」追加完了：処理：「保留」を追加しました。"}, Answering(AddressOf form.syorimasteraddbutton.PerformClick, Answer(DialogResult.OK)))
        Same({"未,1", "済,2", "保留,3"}, Rows("select * from syori order by ナンバー"))
        Same("False", form.syorimastergroup.Visible & form.syorimasteradd.Text)
        Same({"未", "済", "保留"}, Items(form.syori))
        Same({"未", "済", "保留"}, Items(form.syori2))

        form.マスター表示MToolStripMenuItem.PerformClick()
        ' Here the first row, 未 with ナンバー 1, is deleted, so the survivors keep ナンバー 2 and 3 with
        ' the lowest gone.
        form.DataGridViewsyori.CurrentCell = form.DataGridViewsyori.Item(0, 0)
        Same({"処理：「未」削除確認：処理：「未」を削除しますか？", "処理：「未」削除キャンセル：処理：「未」は削除しません。"},
             Answering(Sub() CallHandler(form, "syorimastersakujyobutton_Click"), Answer(DialogResult.No), Answer(DialogResult.OK)))
        Same(3, Rows("select * from syori").Count)
        form.DataGridViewsyori.CurrentCell = form.DataGridViewsyori.Item(0, 0)
        Execute("create trigger refuse before delete on syori begin select raise(abort, 'refused'); end;")
        Same({"処理：「未」削除確認：処理：「未」を削除しますか？", "処理：「未」削除エラー：処理：「未」を削除できませんでした。"},
             Answering(Sub() CallHandler(form, "syorimastersakujyobutton_Click"), Answer(DialogResult.Yes), Answer(DialogResult.OK)))
        Same(3, Rows("select * from syori").Count)
        Execute("drop trigger refuse;")
        form.DataGridViewsyori.CurrentCell = form.DataGridViewsyori.Item(0, 0)
        Same({"処理：「未」削除確認：処理：「未」を削除しますか？", "処理：「未」削除完了：処理：「未」を削除しました。"},
             Answering(Sub() CallHandler(form, "syorimastersakujyobutton_Click"), Answer(DialogResult.Yes), Answer(DialogResult.OK)))
        ' 済 and 保留 keep their ナンバー 2 and 3, and the 処理 list on the form follows the table.
        Same({"済,2", "保留,3"}, Rows("select * from syori order by ナンバー"))
        Same({"済", "保留"}, Items(form.syori))
    End Sub

End Module
