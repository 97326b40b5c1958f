' Recursively visits the files matching a filter under a folder and raises Walking once per file,
' passing the path in a FileSystemWalkerWalkingEventArgs. Each folder's files are reported before
' its subfolders are descended. The BackgroundWorker overload checks for cancellation before each
' file and passes True back up the recursion once it sees it. Argument only stores and returns an
' object; the walk does not use it.
Imports System.IO
Imports System.ComponentModel

Namespace GcFileTimeStamp
    Public Class FileSystemWalkerVB
        Public Delegate Sub FileSystemWalkerWalkingHandler(ByVal sender As Object, ByVal e As FileSystemWalkerWalkingEventArgs)

        ' イベントの作成
        Public Event Walking As FileSystemWalkerWalkingHandler

        Private _argument As Object

        Public Sub Walk(path As String, filter As String, includeSubFolders As Boolean)
            ' GetFiles builds the whole listing before any event is raised, and a bad path throws
            ' before any file is reported.
            For Each walkPath As String In Directory.GetFiles(path, filter)
                RaiseEvent Walking(Me, New FileSystemWalkerWalkingEventArgs(walkPath))
            Next


            If includeSubFolders Then
                For Each subDirectory As String In Directory.GetDirectories(path)
                    Me.Walk(subDirectory, filter, includeSubFolders)
                Next
            End If
        End Sub

        Public Function Walk(backgroundWorker As BackgroundWorker, path As String, filter As String, includeSubFolders As Boolean) As Boolean
            For Each walkPath As String In Directory.GetFiles(path, filter)
                ' Cancellation is only seen between files, so a slow handler finishes its current
                ' file first.
                If backgroundWorker.CancellationPending = True Then
                    Return True
                End If

                RaiseEvent Walking(Me, New FileSystemWalkerWalkingEventArgs(walkPath))
            Next

            If includeSubFolders Then
                For Each subDirectory As String In Directory.GetDirectories(path)
                    ' A True from any nested call ends every enclosing loop, so no later folder is
                    ' visited.
                    If Me.Walk(backgroundWorker, subDirectory, filter, includeSubFolders) Then
                        Return True
                    End If
                Next
            End If

            ' False means this folder and every subfolder were walked without cancellation.
            Return False
        End Function

        Public Property Argument() As Object
            Get
                Return _argument
            End Get
            Set(value As Object)
                _argument = value
            End Set
        End Property

    End Class

    Public Class FileSystemWalkerWalkingEventArgs
        Inherits EventArgs

        Private _path As String

        Public Sub New(path As String)
            _path = path
        End Sub

        Public ReadOnly Property Path() As String
            Get
                Return _path
            End Get
        End Property

    End Class

End Namespace
