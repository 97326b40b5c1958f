Imports System.ComponentModel
Imports System.IO

Namespace GcFileTimeStamp
    ''' <summary>
    ''' Lists the files of a folder that match a filter (with or without its subfolders) in a grid laid out
    ''' by TemplateFileList, and writes a row's edited time stamps back to its file when its Apply button is clicked.
    ''' </summary>
    Public Class GcFileTimeStampForm

        Private WithEvents Walker As New FileSystemWalkerVB()

        ' Column names equal the template's DataFields.
        Private ReadOnly Files As DataTable = CreateFileTable()

        Public Sub New()
            Me.InitializeComponent()
            ' The rows are the files found: the user adds none.
            Me.GcMultiRow1.AllowUserToAddRows = False
            Me.GcMultiRow1.Template = New TemplateFileList()
            Me.GcMultiRow1.DataSource = Me.Files
        End Sub

        Private Shared Function CreateFileTable() As DataTable
            Dim table As New DataTable("Files")
            table.Columns.Add("Associated Icon", GetType(Image))
            table.Columns.Add("File Name", GetType(String))
            table.Columns.Add("FileExtension", GetType(String))
            table.Columns.Add("File Size", GetType(Long))
            table.Columns.Add("Path", GetType(String))
            table.Columns.Add("Date Created", GetType(Date))
            table.Columns.Add("Date Updated", GetType(Date))
            table.Columns.Add("Date Accessed", GetType(Date))
            table.Columns.Add("Select", GetType(Boolean))
            Return table
        End Function

        Private Sub BrowseButton_Click(sender As Object, e As EventArgs) Handles BrowseButton.Click
            Me.FolderBrowserDialog1.SelectedPath = Me.FolderTextBox.Text
            If Me.FolderBrowserDialog1.ShowDialog(Me) = DialogResult.OK Then
                Me.FolderTextBox.Text = Me.FolderBrowserDialog1.SelectedPath
            End If
        End Sub

        Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
            Me.Files.Clear()
            Me.StartButton.Enabled = False
            Me.CancelWalkButton.Enabled = True
            Me.StatusLabel.Text = "Searching..."
            Me.BackgroundWorker1.RunWorkerAsync(New Object() {Me.FolderTextBox.Text, Me.FilterTextBox.Text, Me.IncludeSubFoldersCheckBox.Checked})
        End Sub

        Private Sub CancelWalkButton_Click(sender As Object, e As EventArgs) Handles CancelWalkButton.Click
            Me.BackgroundWorker1.CancelAsync()
        End Sub

        Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
            Dim arguments = DirectCast(e.Argument, Object())
            e.Cancel = Me.Walker.Walk(Me.BackgroundWorker1, CStr(arguments(0)), CStr(arguments(1)), CBool(arguments(2)))
        End Sub

        ' Raised on the worker's thread: the row is made on the form's thread, and the walk waits for it.
        Private Sub Walker_Walking(sender As Object, e As FileSystemWalkerWalkingEventArgs) Handles Walker.Walking
            Me.Invoke(New Action(Of String)(AddressOf Me.AddFileRow), e.Path)
        End Sub

        Private Sub AddFileRow(path As String)
            ' A file reached after Cancel was clicked is not listed.
            If Me.BackgroundWorker1.CancellationPending Then
                Return
            End If
            Dim file As New FileInfo(path)
            Me.Files.Rows.Add(System.Drawing.Icon.ExtractAssociatedIcon(file.FullName).ToBitmap(),
                              file.Name, file.Extension, file.Length, file.FullName,
                              file.CreationTime, file.LastWriteTime, file.LastAccessTime, False)
        End Sub

        Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
            Me.StartButton.Enabled = True
            Me.CancelWalkButton.Enabled = False
            If e.Error IsNot Nothing Then
                Me.StatusLabel.Text = e.Error.Message
            ElseIf e.Cancelled Then
                Me.StatusLabel.Text = String.Format("Cancelled: {0} files", Me.Files.Rows.Count)
            Else
                Me.StatusLabel.Text = String.Format("{0} files", Me.Files.Rows.Count)
            End If
        End Sub

        ' The row's "Apply" button: writes the row's three dates to its file.
        Private Sub GcMultiRow1_CellClick(sender As Object, e As GrapeCity.Win.MultiRow.CellEventArgs) Handles GcMultiRow1.CellClick
            If e.CellName <> "ButtonCell1" OrElse e.RowIndex < 0 Then
                Return
            End If
            Dim row As DataRowView = Me.Files.DefaultView(e.RowIndex)
            Dim path As String = CStr(row("Path"))
            File.SetCreationTime(path, CDate(row("Date Created")))
            File.SetLastWriteTime(path, CDate(row("Date Updated")))
            File.SetLastAccessTime(path, CDate(row("Date Accessed")))
        End Sub

    End Class
End Namespace
