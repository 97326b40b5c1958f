Imports System.Reflection
Imports Demo2008.Demo

Namespace Demo2008

    ''' --------------------------------------------
    ''' <summary>
    ''' The demo browser: lists the demo pages by their folders (Appearance, Behavior, ...) under their
    ''' titles, and shows the chosen page, whose header carries its Title and Description.
    ''' </summary>
    ''' --------------------------------------------
    Public Class MainForm
        Inherits Form

        Private WithEvents demoTreeView As TreeView
        Private hostPanel As Panel
        Private currentPage As DemoBaseUserControl

        Public Sub New()
            Me.demoTreeView = New TreeView()
            Me.hostPanel = New Panel()
            Me.SuspendLayout()

            Me.demoTreeView.Dock = DockStyle.Left
            Me.demoTreeView.Width = 220
            Me.demoTreeView.HideSelection = False
            Me.demoTreeView.ShowNodeToolTips = True
            Me.demoTreeView.Name = "demoTreeView"

            Me.hostPanel.Dock = DockStyle.Fill
            Me.hostPanel.AutoScroll = True
            Me.hostPanel.Name = "hostPanel"

            Me.Controls.Add(Me.hostPanel)
            Me.Controls.Add(Me.demoTreeView)
            Me.AutoScaleMode = AutoScaleMode.Font
            Me.ClientSize = New Size(1040, 640)
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.Name = "MainForm"
            Me.Text = "Demo2008"
            Me.ResumeLayout(False)

            FillDemoList()
        End Sub

        ''' <summary>The page shown now, or Nothing before one is chosen.</summary>
        Public ReadOnly Property CurrentDemo() As DemoBaseUserControl
            Get
                Return Me.currentPage
            End Get
        End Property

        ''' <summary>
        ''' One node per page folder (the last part of the page's namespace), holding a node per page
        ''' with its Title; the node's Tag is the page type and its tool tip the Description.
        ''' </summary>
        Private Sub FillDemoList()
            Dim folders As New SortedDictionary(Of String, List(Of TreeNode))(StringComparer.Ordinal)
            For Each t As Type In GetType(DemoBaseUserControl).Assembly.GetTypes()
                If Not t.IsSubclassOf(GetType(DemoBaseUserControl)) OrElse t.IsAbstract Then
                    Continue For
                End If
                Dim folder As String = t.Namespace.Substring(t.Namespace.LastIndexOf("."c) + 1)
                Dim node As New TreeNode(t.Name)
                node.Tag = t
                ' The pages set their Title and Description in InitializeComponent; grids are set up
                ' only in Load, so a page made here and not shown stays cheap.
                Using page As DemoBaseUserControl = CType(Activator.CreateInstance(t), DemoBaseUserControl)
                    node.Text = page.Title
                    node.ToolTipText = page.Description
                End Using
                If Not folders.ContainsKey(folder) Then
                    folders.Add(folder, New List(Of TreeNode)())
                End If
                folders(folder).Add(node)
            Next

            Me.demoTreeView.BeginUpdate()
            For Each folder As KeyValuePair(Of String, List(Of TreeNode)) In folders
                folder.Value.Sort(Function(a As TreeNode, b As TreeNode) String.Compare(a.Text, b.Text, StringComparison.Ordinal))
                Dim folderNode As TreeNode = Me.demoTreeView.Nodes.Add(folder.Key, folder.Key)
                folderNode.Nodes.AddRange(folder.Value.ToArray())
            Next
            Me.demoTreeView.ExpandAll()
            Me.demoTreeView.EndUpdate()
        End Sub

        Private Sub demoTreeView_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles demoTreeView.AfterSelect
            Dim pageType As Type = TryCast(e.Node.Tag, Type)
            If pageType IsNot Nothing Then
                ShowDemo(pageType)
            End If
        End Sub

        ''' <summary>
        ''' Replaces the shown page by a new page of pageType. The page joins the host panel before it
        ''' is shown, because its Load handler may use its Parent.
        ''' </summary>
        Private Sub ShowDemo(ByVal pageType As Type)
            Me.Cursor = Cursors.WaitCursor
            Try
                If Me.currentPage IsNot Nothing Then
                    Me.hostPanel.Controls.Remove(Me.currentPage)
                    Me.currentPage.Dispose()
                    Me.currentPage = Nothing
                End If
                Dim page As DemoBaseUserControl = CType(Activator.CreateInstance(pageType), DemoBaseUserControl)
                page.Dock = DockStyle.Fill
                Me.currentPage = page
                Me.hostPanel.Controls.Add(page)
                Me.Text = "Demo2008 - " & page.Title
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Sub

    End Class

End Namespace
