' Shows a filtered list of frequencies from a comma-separated database whose location is found
' through the registry and a config file. LoadList locates the install folder from an uninstall
' registry entry, reads the database path from the config file, loads every line into the grid and
' then drops rows that fail the priority test. It runs on form load and again from Button2. A
' right-click makes the clicked row current, and the context menu then either opens a web search
' for that row's column 3 value or copies that value to the clipboard, using the same formatting
' that CellFormatting applies in the grid.
Imports Microsoft.Win32

Public Class Form2
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        pnlAbout.Visible = False
        LoadList()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub
    ''' <summary>
    ''' Clears the grid first, so a reload from Button2 replaces the rows instead of adding to them.
    ''' </summary>
    Public Function LoadList()
        Dim InstallLocation As String
        Dim DatabasePath As String
        DataGridView1.Rows.Clear()
        DataGridView1.AllowUserToAddRows = False

        'determine registry key
        Dim regKey As RegistryKey
        Dim regKey2 As RegistryKey
        ' Opening the 64-bit view keeps the path from being redirected, so the first subkey sees
        ' native entries and the second reads the WOW6432Node branch that 32-bit installers use.
        Dim regKey64 As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)
        regKey = regKey64.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Proscan_is1")
        regKey2 = regKey64.OpenSubKey("SOFTWARE\wow6432node\Microsoft\Windows\CurrentVersion\Uninstall\Proscan_is1")
        If Not (regKey Is Nothing) Then
            InstallLocation = regKey.GetValue("InstallLocation").ToString
        ElseIf Not (regKey2 Is Nothing) Then
            InstallLocation = regKey2.GetValue("InstallLocation").ToString
        Else
            MsgBox("Could not get ProScan installation info from registry")
        End If
        regKey?.Close()
        regKey2?.Close()
        regKey64.Close()
        'get database location from config file
        If Not IO.File.Exists(InstallLocation & "\ProScan.cfg") Then
            MsgBox("Install path from registry does not contain proscan.cfg " & InstallLocation)
            End
        End If
        Dim Linetoread As String = "[DB FILE NAME]="
        For Each line As String In IO.File.ReadLines(InstallLocation & "\ProScan.cfg")
            If line.Contains(Linetoread) Then
                ' The key must start the line.
                DatabasePath = line.Remove(0, Linetoread.Length)
                Exit For
            End If
        Next
        If Not IO.File.Exists(DatabasePath) Then
            MsgBox("Database cant be found: " & DatabasePath)
            End
        End If

        Dim everything As String = My.Computer.FileSystem.ReadAllText(DatabasePath)
        ' Each resulting line becomes one grid row, and its comma-separated fields fill the
        ' columns in order.
        Dim lines() As String = everything.Split(Environment.NewLine)
        ' Among the first nine columns only 2 and 3 stay visible, but the filter below still reads
        ' hidden cells 5 and 8.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(4).Visible = False
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(6).Visible = False
        DataGridView1.Columns(7).Visible = False
        DataGridView1.Columns(8).Visible = False
        For Each line As String In lines
            DataGridView1.Rows.Add(Split(line, ","))
        Next
        Dim LastRowRemoved As Integer = 1
        While LastRowRemoved <> 0
            For Each row As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow).ToList


                ' Keeps only rows with "1" in column 5 or column 8 and a column 3 value above "0".
                ' The pass walks a copy of the rows, so removing one skips none; a pass repeats
                ' only while the last row visited was removed.
                If Not (row.Cells(5).Value = "1" Or row.Cells(8).Value = "1") Or row.Cells(3).Value <= "0" Then
                    DataGridView1.Rows.Remove(row)
                    LastRowRemoved = 1
                Else
                    LastRowRemoved = 0
                End If
            Next

            ' If every row is filtered out, the function returns before the grid is made visible.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("You do not have any priority frequencies")
                Exit Function
            End If

        End While

        DataGridView1.Visible = True

    End Function

    Private Sub Form2_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub
    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        lblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        If pnlAbout.Visible = False Then
            pnlAbout.Visible = True
        Else
            pnlAbout.Visible = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' The link target is held in the control's Tag, and any failure to start it is
            ' ignored.
            Process.Start(LinkLabel1.Tag.ToString)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        pnlAbout.Visible = False
    End Sub
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If (e.ColumnIndex = 3) Then
            If e.RowIndex = DataGridView1.NewRowIndex Then

            ElseIf Convert.ToString(e.Value).Length >= 7 Then
                e.Value = CDec(e.Value).ToString("###\.####")
                e.FormattingApplied = True
            End If
        End If
    End Sub
    Private Sub DataGridView1_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDown
        If (e.Button = MouseButtons.Right) And e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
            ' Moves the current cell to the clicked row so the context menu acts on it; a header click leaves it.
            DataGridView1.CurrentCell = DataGridView1(e.ColumnIndex, e.RowIndex)
        End If
    End Sub
    ''' <summary>
    ''' Searches for the current row's column 3 value using the same two formats as the grid
    ''' display.
    ''' </summary>
    Private Sub MnuSearch_Click(sender As Object, e As EventArgs) Handles MnuSearch.Click

        Dim CurrentRow As Integer
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        CurrentRow = DataGridView1.CurrentRow.Index
        Dim radioreference As String = "https://www.radioreference.com/apps/db/?action=isf&freq="
        Dim suffix As String = "&stid%5B%5D=10001&tone=&coid=1"
        Dim SearchString As String = ""
        ' A seven-character value such as 1550000 becomes "155.0000". A shorter one uses F0 and
        ' stays a whole number, so 462 stays "462".
        If Convert.ToString(DataGridView1(3, CurrentRow).Value).Length >= 7 Then
            SearchString = CDec(DataGridView1(3, CurrentRow).Value).ToString("###\.####")
        Else
            SearchString = CDec(DataGridView1(3, CurrentRow).Value).ToString("F0")
        End If
        Try
            ' Builds the address from the fixed prefix, the formatted value and the fixed query
            ' suffix, and ignores any failure to open it.
            Process.Start(radioreference & SearchString & suffix)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub MnuCopy_Click(sender As Object, e As EventArgs) Handles MnuCopy.Click
        Dim CurrentRow As Integer
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        CurrentRow = DataGridView1.CurrentRow.Index
        Dim CopyString = ""
        If Convert.ToString(DataGridView1(3, CurrentRow).Value).Length >= 7 Then
            CopyString = CDec(DataGridView1(3, CurrentRow).Value).ToString("###\.####")
        Else
            CopyString = CDec(DataGridView1(3, CurrentRow).Value).ToString("F0")
        End If
        ' Puts the same text on the clipboard that the Search item would send.
        My.Computer.Clipboard.SetText(CopyString)
    End Sub


    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadList()
    End Sub
End Class
