Module ModMain
    ''' <summary>
    ''' The data file beside the program: one entry a line, the URL's name and the URL separated by a tab.
    ''' </summary>
    Public IniFilePath As String = IO.Path.Combine(Application.StartupPath, "OldGame.ini")

    ''' <summary>
    ''' Rows 1 to numdata (row 0 unused): column 0 the URL's name, column 1 the URL.
    ''' </summary>
    Public URLdata(,) As String
    Public numdata As Integer
    ''' <summary>
    ''' The row being edited: set by the list's double-click, read by 編集登録.
    ''' </summary>
    Public cntdata As Integer

    Sub Main()
        IniFileLoad()
        Application.Run(New FrmEdit)
    End Sub

    ''' <summary>
    ''' Reads the data file into rows 1 to numdata; a missing file gives an empty list.
    ''' </summary>
    Public Sub IniFileLoad()
        Dim lines As String() = New String() {}
        If IO.File.Exists(IniFilePath) Then
            lines = IO.File.ReadAllLines(IniFilePath)
        End If

        numdata = lines.Length
        ReDim URLdata(numdata, 1)

        For cnt As Integer = 1 To numdata
            Dim item As String() = Split(lines(cnt - 1), vbTab, 2)
            URLdata(cnt, 0) = item(0)
            URLdata(cnt, 1) = If(item.Length > 1, item(1), "")
        Next
    End Sub

    ''' <summary>
    ''' Writes rows 1 to numdata to the data file.
    ''' </summary>
    Public Sub IniFileSave()
        Dim lines(numdata - 1) As String

        For cnt As Integer = 1 To numdata
            lines(cnt - 1) = URLdata(cnt, 0) + vbTab + URLdata(cnt, 1)
        Next

        IO.File.WriteAllLines(IniFilePath, lines)
    End Sub
End Module
