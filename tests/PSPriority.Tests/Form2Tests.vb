' Drives Form2 as the program does, on a ProScan install that the tests make in a temp folder.
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' The install folder is a fresh random temp folder, made once per test class and shared by
    ''' every test, so each test rewrites the database it needs.
    ''' </summary>
    Shared ReadOnly Install As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    Shared ReadOnly Database As String = IO.Path.Combine(Install, "Database.csv")
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own Form2 and disposes it
    ''' afterwards.
    ''' </summary>
    Private ReadOnly Form As New Form2

    Shared Sub New()
        ' Set before any registry access so that Mono keeps its registry inside the temp folder
        ' rather than the machine's own.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(Install, "registry"))
        Using key = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64).CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Proscan_is1")
            key.SetValue("InstallLocation", Install)
        End Using
        ' The config's lines are of the form [KEY]=value; the database line comes second, after an
        ' unrelated entry.
        IO.File.WriteAllText(IO.Path.Combine(Install, "ProScan.cfg"), "[Other]=1" & vbLf & "[DB FILE NAME]=" & Database & vbLf)
    End Sub

    Public Sub New()
        ' The row with first field 5 comes first in the file, yet the expected list is Fire then
        ' Police, in the order of the first field.
        WriteDatabase("5,C,Unset,0,0,1,0,0,1", "1,C,Fire,1545600,0,1,0,0,0", "2,C,Weather,1624000,0,0,0,0,0",
                      "3,C,Marine,1568000,1,0,1,1,0", "4,T,Police,12345,0,0,0,0,1")
        ' Showing the form runs its load and layout, which the visibility and column width checks
        ' depend on.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Shared Sub WriteDatabase(ParamArray rows As String())
        IO.File.WriteAllText(Database, String.Join(vbLf, rows) & vbLf)
    End Sub

    Private Function Shown() As String()
        ' FormattedValue is compared so that the display formatting is checked, not the stored
        ' number.
        Return Form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) $"{r.Cells(2).Value}={r.Cells(3).FormattedValue}").ToArray
    End Function

    <Fact>
    Public Sub ListKeepsOnlyPriorityRowsInOrderAndShowsNameAndFreq()
        Assert.Equal({"Fire", "Police"}, Shown.Select(Function(s) s.Split("="c)(0)))
        Assert.True(Form.DataGridView1.Visible)
        Assert.True(Form.Column4.Width > Form.Column4.MinimumWidth, "Freq. TGID gets no fill width")
        Assert.Equal({"Name", "Freq. TGID"}, Form.DataGridView1.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
    End Sub

    <Fact>
    Public Sub FreqTgidShowsFrequenciesWithDotAndTalkgroupsAsTheyAre()
        ' Frequencies are shown with four decimals: 1545600 becomes 154.5600. The T row keeps
        ' 12345 unchanged.
        Assert.Equal({"Fire=154.5600", "Police=12345"}, Shown)
    End Sub

    <Fact>
    Public Sub CopyFreqCopiesTheShownValueOfTheRightClickedRow()
        ' Row 1 is clicked before row 0, so the second click must move the current row back.
        For Each row In {1, 0}
            Dim rightClick As New DataGridViewCellMouseEventArgs(2, row, 0, 0, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
            ' OnCellMouseDown is protected, so reflection raises CellMouseDown as a real right
            ' click would.
            GetType(DataGridView).GetMethod("OnCellMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.DataGridView1, {rightClick})
            Assert.Equal(row, Form.DataGridView1.CurrentRow.Index)
            Form.MnuCopy.PerformClick()
            Assert.Equal({"154.5600", "12345"}(row), Clipboard.GetText)
        Next
        Dim headerClick As New DataGridViewCellMouseEventArgs(2, -1, 0, 0, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        ' Mono's grid raises no CellMouseDown for headers, so the handler gets the header click as .NET raises it.
        GetType(Form2).GetMethod("DataGridView1_CellMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form, {Form.DataGridView1, headerClick})
        ' A header click has row index -1 and must leave the current row at 0.
        Assert.Equal(0, Form.DataGridView1.CurrentRow.Index)
        ' A Refresh that finds no priority rows leaves the grid empty under the menu.
        Form.DataGridView1.Rows.Clear()
        Form.MnuCopy.PerformClick()
        Form.MnuSearch.PerformClick()
        ' The clipboard still holds the earlier copy, so copying from an empty grid changes
        ' nothing.
        Assert.Equal("154.5600", Clipboard.GetText)
    End Sub

    <Fact>
    Public Sub RefreshHidesAboutAndReloadsTheChangedDatabase()
        ' About is opened first, so the check shows that refreshing closes it.
        Form.btnAbout.PerformClick()
        WriteDatabase("1,C,Marine,1568000,0,1,0,0,0")
        Form.Button2.PerformClick()
        Assert.False(Form.pnlAbout.Visible)
        Assert.Equal({"Marine=156.8000"}, Shown)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndASecondClickOrThePictureHidesIt()
        Form.btnAbout.PerformClick()
        Assert.True(Form.pnlAbout.Visible)
        Assert.Equal("Version " & GetType(Form2).Assembly.GetName.Version.ToString, Form.lblVersion.Text)
        Form.btnAbout.PerformClick()
        Assert.False(Form.pnlAbout.Visible)
        ' About is reopened because the previous click hid it. PictureBox has no PerformClick, so
        ' its protected OnClick is invoked.
        Form.btnAbout.PerformClick()
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.PictureBox2, {EventArgs.Empty})
        Assert.False(Form.pnlAbout.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Form.Button4.PerformClick()
        ' Closing a form shown modelessly disposes it.
        Assert.True(Form.IsDisposed)
    End Sub
End Class
