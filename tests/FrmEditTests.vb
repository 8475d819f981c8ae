' FrmEdit as the program starts it: IniFileLoad on a data file the test writes, then the window shown,
' its list double-clicked and its buttons clicked. The module's state is shared, so the tests stay in one class.
Public Class FrmEditTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file, so each test gets its own data file, which Dispose
    ''' deletes afterwards.
    ''' </summary>
    ReadOnly dataFile As String = IO.Path.GetTempFileName()
    ReadOnly frm As FrmEdit

    ''' <summary>
    ''' Runs before each test: it writes two entries, points the module at the file, loads them into
    ''' rows 1 and 2, then shows the form.
    ''' </summary>
    Public Sub New()
        IO.File.WriteAllLines(dataFile, {"Search" + vbTab + "https://a.example/", "ニュース" + vbTab + "https://b.example/"})
        ' IniFilePath is shared module state, so it must be set before IniFileLoad, which reads
        ' from it.
        IniFilePath = dataFile
        IniFileLoad()
        frm = New FrmEdit()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
        IO.File.Delete(dataFile)
    End Sub

    Private Sub DoubleClickRow(row As Integer)
        frm.LBxEdit.SelectedIndex = row
        ' OnMouseDoubleClick is not public on Control, so reflection is used to raise the list's
        ' double-click as a user would.
        GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(frm.LBxEdit, {New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)})
    End Sub

    <Fact>
    Public Sub StartListsSavedEntries()
        Assert.Equal({"Search" + vbTab + "https://a.example/", "ニュース" + vbTab + "https://b.example/"}, frm.LBxEdit.Items.Cast(Of String)())
        Assert.Equal("", frm.TBName.Text & frm.TBURL.Text)
        Assert.False(frm.BtnEdit.Enabled)
        Assert.False(frm.LblCaution.Visible)
    End Sub

    <Fact>
    Public Sub MissingDataFileGivesEmptyList()
        ' The file does not exist, so the load replaces the module rows with an empty set.
        IniFilePath = dataFile + ".missing"
        IniFileLoad()
        Assert.Equal(0, numdata)
    End Sub

    <Fact>
    Public Sub DoubleClickPicksRow()
        DoubleClickRow(1)
        Assert.Equal("ニュース", frm.TBName.Text)
        Assert.Equal("https://b.example/", frm.TBURL.Text)
        Assert.True(frm.BtnEdit.Enabled)
    End Sub

    <Fact>
    Public Sub DoubleClickWithNoRowChangesNothing()
        DoubleClickRow(-1)
        Assert.Equal("", frm.TBName.Text)
        Assert.False(frm.BtnEdit.Enabled)
    End Sub

    <Fact>
    Public Sub RegisterWritesRowAndBackSavesIt()
        ' List index 0 shows the first line of the file, which is row 1 of URLdata.
        DoubleClickRow(0)
        frm.TBName.Text = "Find"
        frm.BtnEdit.PerformClick()
        Assert.Equal("Find" + vbTab + "https://a.example/", frm.LBxEdit.Items(0))
        Assert.False(frm.BtnEdit.Enabled)

        frm.BtnEnd.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal({"Find" + vbTab + "https://a.example/", "ニュース" + vbTab + "https://b.example/"}, IO.File.ReadAllLines(dataFile))
    End Sub

    <Fact>
    Public Sub BackWithoutEditLeavesFileUntouched()
        DoubleClickRow(0)
        frm.TBName.Text = "Find"
        ' Overwriting the file after the load lets the assert show that going back without
        ' registering writes nothing.
        IO.File.WriteAllText(dataFile, "kept")

        frm.BtnEnd.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal("kept", IO.File.ReadAllText(dataFile))
    End Sub
End Class
