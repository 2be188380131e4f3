Imports System.IO

''' <summary>
''' Jobs 19 and 20 of JOBS.md: the user manual and the readme stand in the program's folder, where
''' ヘルプ's handlers open them.
''' </summary>
Module HelpTests

    ' Job 19: yotei_v1100_toriatukai.pdf, whose text describes the window's menu jobs.
    Public Sub Manual_StandsBesideTheProgram()
        Same(True, File.Exists(Application.StartupPath & "\yotei_v1100_toriatukai.pdf"))
        Dim start As New ProcessStartInfo("pdftotext", "yotei_v1100_toriatukai.pdf -") With {.WorkingDirectory = Application.StartupPath, .UseShellExecute = False, .RedirectStandardOutput = True}
        Dim text As String
        Using reader As Process = Process.Start(start)
            text = reader.StandardOutput.ReadToEnd()
        End Using
        For Each job As String In {"登録", "検索", "バックアップ", "レストア", "旧バージョンデータ取込", "終了", "区分マスター設定表示", "処理マスター設定表示", "マスター表示", "マスター非表示", "バージョン情報", "readme"}
            Same(job, If(text.Contains(job), job, "(missing)"))
        Next
    End Sub

    ' Job 20: readme.txt, which names the data file and the version.
    Public Sub Readme_StandsBesideTheProgram()
        Dim text As String = File.ReadAllText(Application.StartupPath & "\readme.txt")
        For Each word As String In {"yotei.mdb", "ver1.1.0.0", "バックアップ", "レストア"}
            Same(word, If(text.Contains(word), word, "(missing)"))
        Next
    End Sub

End Module
