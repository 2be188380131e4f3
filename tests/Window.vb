Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Drives the program's own window (My.Forms' yotei, the instance kansuu.vb reads) on this
''' thread, answers the dialogs it opens, and reads yotei.mdb beside the program.
''' </summary>
Module Window

    Public ReadOnly DatabasePath As String = Path.Combine(Application.StartupPath, "yotei.mdb")

    ' The window as the program starts it: My.Forms' default instance, shown and loaded.
    Function Open() As Global.yotei.yotei
        Dim form As Global.yotei.yotei = Global.yotei.My.MyProject.Forms.yotei
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub CloseAll()
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Global.yotei.My.MyProject.Forms.yotei = Nothing
        Application.DoEvents()
    End Sub

#Region "dialogs"
    Private answers As New Queue(Of Action(Of Form))
    ' The dialog last answered, while it is still open (Mono shows a file dialog's form again).
    Private current As Form
    Private ReadOnly shown As New List(Of String)
    Private unexpected As Boolean
    Private WithEvents answerTimer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Runs a step while each modal dialog it opens is answered by the next reply; returns what
    ''' the dialogs showed, "caption：text" each.
    ''' </summary>
    Function Answering(ByVal stepToRun As Action, ByVal ParamArray replies() As Action(Of Form)) As List(Of String)
        answers = New Queue(Of Action(Of Form))(replies)
        shown.Clear()
        current = Nothing
        unexpected = False
        answerTimer.Start()
        Try
            stepToRun()
        Finally
            answerTimer.Stop()
        End Try
        If answers.Count > 0 OrElse unexpected Then Throw New Exception("dialogs other than answered: " & String.Join(" / ", shown))
        Return New List(Of String)(shown)
    End Function

    Private Sub answerTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerTimer.Tick
        If current IsNot Nothing AndAlso Not current.Visible Then current = Nothing
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not dialog.Modal OrElse Not dialog.Visible OrElse dialog Is current Then Continue For
            shown.Add(dialog.Text & "：" & CStr(PrivateField(dialog, "msgbox_text")))
            current = dialog
            If answers.Count = 0 Then
                dialog.DialogResult = DialogResult.Cancel
                unexpected = True
            Else
                answers.Dequeue()(dialog)
            End If
        Next
    End Sub

    ' Answers a message box (はい, いいえ, OK) or a file dialog (キャンセル) with result, as its
    ' button does.
    Function Answer(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(dialog) dialog.DialogResult = result
    End Function

    ' Types path as the file name of a file dialog and presses its Open or Save button.
    Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim owner As Object = PrivateField(dialog, "owner")
                   CType(PrivateField(owner, "fileNameComboBox"), ComboBox).Text = path
                   CType(PrivateField(owner, "openSaveButton"), Button).PerformClick()
               End Sub
    End Function

    Function PrivateField(ByVal target As Object, ByVal name As String) As Object
        For Each type As Type In {target.GetType(), target.GetType().BaseType}
            Dim field As FieldInfo = type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
            If field IsNot Nothing Then Return field.GetValue(target)
        Next
        Return Nothing
    End Function

    ' Double-clicks a row's first cell as a user does: the grid's tab brought to the front, the
    ' pointer moved onto the cell, then the button messages of a click and a double-click handed
    ' to the grid's own WndProc.
    Sub DoubleClickRow(ByVal grid As DataGridView, ByVal row As Integer)
        CType(grid.Parent.Parent, TabControl).SelectedTab = CType(grid.Parent, TabPage)
        Dim cell As Rectangle = grid.GetCellDisplayRectangle(0, row, False)
        Dim point As New Point(cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2)
        Cursor.Position = grid.PointToScreen(point)
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' WM_LBUTTONDOWN, WM_LBUTTONUP, WM_LBUTTONDBLCLK, WM_LBUTTONUP at the cell's centre.
        For Each windowMessage As Integer In {&H201, &H202, &H203, &H202}
            wndProc.Invoke(grid, {Message.Create(grid.Handle, windowMessage, New IntPtr(If(windowMessage = &H202, 0, 1)), New IntPtr(point.Y << 16 Or point.X))})
        Next
        Application.DoEvents()
    End Sub

    ' Calls one of the window's own handlers by name (for a control the designer keeps hidden).
    Sub CallHandler(ByVal form As Form, ByVal name As String)
        form.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
    End Sub
#End Region

#Region "database"
    ' A new yotei.mdb from yotei.sql, as the build makes it.
    Sub FreshDatabase(Optional ByVal file As String = Nothing)
        file = If(file, DatabasePath)
        IO.File.Delete(file)
        Execute(IO.File.ReadAllText(Path.Combine(Application.StartupPath, "yotei.sql")), file)
    End Sub

    Sub Execute(ByVal sql As String, Optional ByVal file As String = Nothing)
        Using connection As New SqliteConnection("Data Source=" & If(file, DatabasePath)), command As New SqliteCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Each row of the query as its values joined by ",".
    Function Rows(ByVal sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & DatabasePath), command As New SqliteCommand(sql, connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(String.Join(",", Enumerable.Range(0, reader.FieldCount).Select(Function(i) Convert.ToString(reader.GetValue(i)))))
                End While
            End Using
        End Using
        Return result
    End Function

    ' Masters 区分 (仕事, 私用) and 処理 (未, 済) in ナンバー order.
    Sub AddMasters()
        Execute("insert into kubun values('仕事',1),('私用',2); insert into syori values('未',1),('済',2);")
    End Sub
#End Region

#Region "checks"
    Sub Same(ByVal expected As Object, ByVal actual As Object)
        If TypeOf expected Is IEnumerable(Of String) Then expected = String.Join(" | ", CType(expected, IEnumerable(Of String)))
        If TypeOf actual Is IEnumerable(Of String) Then actual = String.Join(" | ", CType(actual, IEnumerable(Of String)))
        If Not Object.Equals(Convert.ToString(expected), Convert.ToString(actual)) Then
            Throw New Exception("expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
        End If
    End Sub

    ' The six-day view's headers, in order.
    Function Headers(ByVal form As Global.yotei.yotei) As List(Of String)
        Return form.yoteidatagridview1.Columns.Cast(Of DataGridViewColumn).Concat(form.yoteidatagridview2.Columns.Cast(Of DataGridViewColumn)).Select(Function(c) c.HeaderText).ToList()
    End Function

    Function Items(ByVal list As ListBox) As List(Of String)
        Return list.Items.Cast(Of Object).Select(Function(item) Convert.ToString(item)).ToList()
    End Function

    Function Column(ByVal grid As DataGridView, ByVal index As Integer) As List(Of String)
        Return Enumerable.Range(0, grid.RowCount).Select(Function(row) Convert.ToString(grid.Item(index, row).Value)).ToList()
    End Function
#End Region

End Module
