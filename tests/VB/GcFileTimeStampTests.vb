' Each instance tests the file time stamp editor against its own temporary folder. The constructor
' writes three top-level files and one in a subfolder, fixes one file's write time, then shows the
' form and finds its grid. Dispose closes the form and deletes the whole folder tree. Scan fills
' the folder, filter and subfolder controls, clicks Start and polls until Start is enabled again,
' which marks the end of the walk. Facts then find rows by file name, edit date cells, click a
' row's button to write dates to disk, and repaint the panel header through reflection.
Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports GrapeCity.Win.MultiRow
Imports GcFileTimeStamp

''' <summary>Part 011: the file time stamp editor as My.MyApplication opens it, on a folder the test makes.</summary>
Public Class GcFileTimeStampTests
    Implements IDisposable

    ''' <summary>
    ''' The form puts this text in a date cell's ErrorText when the updated date falls before the
    ''' created date.
    ''' </summary>
    Private Const WarningTip As String = "Date earlier than Date Created is not recommended."
    ''' <summary>
    ''' A GUID in the name keeps repeated or parallel runs from sharing a folder.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "GcFileTimeStampTests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly form As GcFileTimeStampForm
    Private ReadOnly grid As GcMultiRow

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(folder, "Sub"))
        File.WriteAllText(Path.Combine(folder, "a.txt"), "a")
        ' 1234 one-byte characters give a length whose formatted form needs a thousands separator:
        ' 1,234.
        File.WriteAllText(Path.Combine(folder, "b.txt"), New String("b"c, 1234))
        File.WriteAllText(Path.Combine(folder, "c.log"), "c")
        File.WriteAllText(Path.Combine(folder, "Sub", "d.txt"), "d")
        ' An afternoon time: "hh" without AM/PM would show it as 01:45:10.
        File.SetLastWriteTime(Path.Combine(folder, "a.txt"), New Date(2020, 5, 6, 13, 45, 10))
        form = New GcFileTimeStampForm()
        form.Show()
        Pump()
        grid = CType(form.Controls("GcMultiRow1"), GcMultiRow)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Find searches nested containers too. Indexing the result throws if no control carries
        ' the name.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private ReadOnly Property Status As String
        Get
            Return Find(Of StatusStrip)("StatusStrip1").Items("StatusLabel").Text
        End Get
    End Property

    ''' <summary>Fills in the folder, filter and subfolder choice, clicks Start and waits until the scan ends.</summary>
    Private Sub Scan(filter As String, includeSubFolders As Boolean, Optional whileScanning As Action = Nothing)
        Find(Of TextBox)("FolderTextBox").Text = folder
        Find(Of TextBox)("FilterTextBox").Text = filter
        Find(Of CheckBox)("IncludeSubFoldersCheckBox").Checked = includeSubFolders
        Dim start = Find(Of Button)("StartButton")
        start.PerformClick()
        ' The 20-second deadline stops a scan that never re-enables Start from hanging the run,
        ' and the assertion below then reports it.
        Dim deadline = Date.Now.AddSeconds(20)
        Do Until start.Enabled OrElse Date.Now > deadline
            Pump(1)
        Loop
        Assert.True(start.Enabled, "the scan did not end")
    End Sub

    Private Function RowOf(fileName As String) As Row
        ' Single throws if a name is missing or repeated, so file names must stay unique across
        ' subfolders within one scan.
        Return grid.Rows.Single(Function(r) CStr(r.Cells("TextBoxCell1").Value) = fileName)
    End Function

    Private Shared Function Shown(row As Row, cellName As String) As String
        Return CStr(row.Cells(cellName).FormattedValue)
    End Function

    <Fact>
    Public Sub ListFiles_FilterWithAndWithoutSubfoldersShowsEachFile()
        Scan("*.txt", True)

        ' Rows are sorted before comparison because the walk's order is not asserted. The *.txt
        ' filter finds a, b and d but not c.log.
        Assert.Equal({"a.txt", "b.txt", "d.txt"}, grid.Rows.Select(Function(r) CStr(r.Cells("TextBoxCell1").Value)).OrderBy(Function(n) n).ToArray())
        Assert.Equal("3 files", Status)
        For Each row In grid.Rows
            Dim file As New FileInfo(CStr(row.Cells("TextBoxCell2").Value))
            Assert.True(file.Exists)
            Assert.Equal(file.Name, row.Cells("TextBoxCell1").Value)
            Assert.Equal(".txt", row.Cells("TextBoxCell3").Value)
            ' "###,##0" groups thousands and still shows 0 for an empty file.
            Assert.Equal(file.Length.ToString("###,##0"), Shown(row, "TextBoxCell4"))
            Assert.Equal(file.CreationTime, row.Cells("DateCreated").Value)
            Assert.Equal(file.LastWriteTime, row.Cells("DateUpdated").Value)
            Assert.Equal(file.LastAccessTime, row.Cells("DateAccessed").Value)
            Assert.IsAssignableFrom(Of System.Drawing.Image)(row.Cells("ImageCell1").Value)
        Next
        Assert.Equal(Path.Combine(folder, "Sub", "d.txt"), RowOf("d.txt").Cells("TextBoxCell2").Value)
        Assert.Equal("1,234", Shown(RowOf("b.txt"), "TextBoxCell4"))
        ' The afternoon write time must display as 13:45:10, in 24-hour form with slashes between
        ' the date parts.
        Assert.Equal("2020/05/06 13:45:10", Shown(RowOf("a.txt"), "DateUpdated"))

        Scan("*.txt", False)

        ' Rescanning without subfolders replaces the rows instead of adding to them, so d.txt is
        ' gone.
        Assert.Equal({"a.txt", "b.txt"}, grid.Rows.Select(Function(r) CStr(r.Cells("TextBoxCell1").Value)).OrderBy(Function(n) n).ToArray())
    End Sub

    <Fact>
    Public Sub CancelScan_WalkStopsAndNoMoreRowsCome()
        Dim files = CType(grid.DataSource, DataTable)
        Dim cancelButton = Find(Of Button)("CancelWalkButton")
        ' The user clicks Cancel as soon as the first file is listed.
        AddHandler files.RowChanged, Sub(sender, e) If files.Rows.Count = 1 Then cancelButton.PerformClick()

        ' The cancel re-enables Start, so Scan returns. The extra Pump gives any late row a chance
        ' to arrive, which the count below rules out.
        Scan("*.txt", True)
        Pump(20)

        Assert.Equal(1, grid.Rows.Count)
        ' The status keeps the count reached before cancelling.
        Assert.Equal("Cancelled: 1 files", Status)
        Assert.False(cancelButton.Enabled)
    End Sub

    <Fact>
    Public Sub EditTimeStamp_UpdatedBeforeCreatedShowsTheWarningIconAndLaterClearsIt()
        Scan("*.txt", False)
        Dim row = RowOf("a.txt")
        Dim created = CDate(row.Cells("DateCreated").Value)

        ' The text uses the same yyyy/MM/dd HH:mm:ss pattern the cell displays. One day before
        ' creation raises the warning.
        TypeInto(row.Cells("DateUpdated"), created.AddDays(-1).ToString("yyyy/MM/dd HH:mm:ss"), row.Cells("TextBoxCell1"))
        Assert.Equal(created.AddDays(-1), row.Cells("DateUpdated").Value)
        Assert.Equal(WarningTip, row.Cells("DateUpdated").ErrorText)
        ' Another row keeps a Nothing ErrorText, so the warning is set per cell, not for the whole
        ' grid.
        Assert.Null(RowOf("b.txt").Cells("DateUpdated").ErrorText)

        ' A day after creation makes the order valid again, and the warning is cleared.
        TypeInto(row.Cells("DateUpdated"), created.AddDays(1).ToString("yyyy/MM/dd HH:mm:ss"), row.Cells("TextBoxCell1"))
        Assert.Equal(created.AddDays(1), row.Cells("DateUpdated").Value)
        Assert.Null(row.Cells("DateUpdated").ErrorText)
    End Sub

    <Fact>
    Public Sub Apply_WritesTheRowsDatesToItsFile()
        Scan("*.txt", True)
        Dim row = RowOf("d.txt")
        ' The time is 16:30 on a whole day two days ahead, so it carries no sub-second part the
        ' typed text could lose. The access time is an hour later, at 17:30.
        Dim updated = Date.Now.AddDays(2).Date.AddHours(16.5)
        Dim accessed = updated.AddHours(1)
        TypeInto(row.Cells("DateUpdated"), updated.ToString("yyyy/MM/dd HH:mm:ss"), row.Cells("TextBoxCell1"))
        TypeInto(row.Cells("DateAccessed"), accessed.ToString("yyyy/MM/dd HH:mm:ss"), row.Cells("TextBoxCell1"))

        ' The row's button writes only that row's dates to its file.
        Click(grid, row.Cells("ButtonCell1"))

        Dim file = Path.Combine(folder, "Sub", "d.txt")
        Assert.Equal(updated, IO.File.GetLastWriteTime(file))
        Assert.Equal(accessed, IO.File.GetLastAccessTime(file))
        ' a.txt still holds its fixed time, which shows that no other file was touched.
        Assert.Equal(New Date(2020, 5, 6, 13, 45, 10), IO.File.GetLastWriteTime(Path.Combine(folder, "a.txt")))
    End Sub

    <Fact>
    Public Sub PanelHeader_AStripPaintedAgainLooksAsInTheWholeHeader()
        ' The whole header is painted twice, then only its lower strip is painted again over the
        ' second bitmap. Any pixel that differs means the drawing depends on the clip it is given.
        Dim header = Find(Of PanelHeader)("PanelHeader1")
        Dim size = header.ClientSize
        Using whole As New Bitmap(size.Width, size.Height), again As New Bitmap(size.Width, size.Height)
            PaintHeader(header, whole, header.ClientRectangle)
            PaintHeader(header, again, header.ClientRectangle)
            ' A window that covered the lower half of the header moves away: only that strip is painted again.
            PaintHeader(header, again, New Rectangle(0, size.Height \ 2, size.Width, size.Height - size.Height \ 2))
            Dim changed = 0
            For y = 0 To size.Height - 1
                For x = 0 To size.Width - 1
                    If whole.GetPixel(x, y) <> again.GetPixel(x, y) Then changed += 1
                Next
            Next
            Assert.Equal(0, changed)
        End Using
    End Sub

    Private Shared Sub PaintHeader(header As PanelHeader, picture As Bitmap, clip As Rectangle)
        Using g = Graphics.FromImage(picture)
            ' Clipping the Graphics drops drawing outside the strip, as a partial repaint would.
            g.SetClip(clip)
            ' OnPaint is protected, so reflection calls it with the chosen clip rectangle.
            GetType(PanelHeader).GetMethod("OnPaint", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(header, {New PaintEventArgs(g, clip)})
        End Using
    End Sub
End Class
