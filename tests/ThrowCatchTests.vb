''' <summary>
''' Tests the ThrowCatch form through its controls: Press shows a new form, enters a file name,
''' clicks the exception button and returns the list entries, which each test compares with the
''' expected lines.
''' </summary>
Public Class ThrowCatchTests

    ''' <summary>
    ''' 表示した ThrowCatch にファイル名を入れて 例外発生 を押し、リストの内容を返す。
    ''' </summary>
    Private Shared Function Press(ByVal fileName As String) As String()
        Using form As New ThrowCatch()
            form.Show()
            form.Controls("FileName_TextBox").Text = fileName
            CType(form.Controls("Exception_Button"), Button).PerformClick()
            Return CType(form.Controls("Result_ListBox"), ListBox).Items.Cast(Of String)().ToArray()
        End Using
    End Function

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        Using program As Process = Process.Start("mono", """" & GetType(ThrowCatch).Assembly.Location & """")
            ' WaitForExit returns False if the program is still running after five seconds, so an
            ' early exit fails the test.
            Assert.False(program.WaitForExit(5000))
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub MissingFileIsNamedAndTold()
        Dim name As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        ' The name is padded with spaces, yet the list must show it without them.
        Assert.Equal({name, "ファイルが存在しません。"}, Press("  " & name & "  "))
    End Sub

    <Fact>
    Public Sub MissingFolderIsToldAndTheFormGoesOn()
        Dim name As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString(), "test.txt")
        Assert.Equal({name, "ドライブ又はフォルダが存在しません。"}, Press(name))
    End Sub

    <Fact>
    Public Sub OtherErrorIsListedWithItsMessage()
        ' The expected text comes from StreamReader itself, so the test does not depend on the
        ' runtime's message language.
        Dim ex As ArgumentException = Assert.ThrowsAny(Of ArgumentException)(Function() New StreamReader(""))
        Assert.Equal({"", "message" & vbTab & "⇒" & ex.Message}, Press(""))
    End Sub

    <Fact>
    Public Sub ExistingFileListsTheNameAlone()
        ' GetTempFileName creates the file, so the path where no error is raised runs.
        Dim name As String = Path.GetTempFileName()
        Try
            Assert.Equal({name}, Press(name))
        Finally
            File.Delete(name)
        End Try
    End Sub

End Class
