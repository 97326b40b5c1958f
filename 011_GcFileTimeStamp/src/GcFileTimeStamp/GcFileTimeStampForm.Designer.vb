Namespace GcFileTimeStamp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GcFileTimeStampForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.FolderLabel = New System.Windows.Forms.Label()
        Me.FolderTextBox = New System.Windows.Forms.TextBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.FilterLabel = New System.Windows.Forms.Label()
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.IncludeSubFoldersCheckBox = New System.Windows.Forms.CheckBox()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.CancelWalkButton = New System.Windows.Forms.Button()
        Me.PanelHeader1 = New PanelHeader()
        Me.GcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SearchPanel.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SearchPanel
        '
        Me.SearchPanel.Controls.Add(Me.FolderLabel)
        Me.SearchPanel.Controls.Add(Me.FolderTextBox)
        Me.SearchPanel.Controls.Add(Me.BrowseButton)
        Me.SearchPanel.Controls.Add(Me.FilterLabel)
        Me.SearchPanel.Controls.Add(Me.FilterTextBox)
        Me.SearchPanel.Controls.Add(Me.IncludeSubFoldersCheckBox)
        Me.SearchPanel.Controls.Add(Me.StartButton)
        Me.SearchPanel.Controls.Add(Me.CancelWalkButton)
        Me.SearchPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchPanel.Location = New System.Drawing.Point(0, 0)
        Me.SearchPanel.Name = "SearchPanel"
        Me.SearchPanel.Size = New System.Drawing.Size(712, 66)
        Me.SearchPanel.TabIndex = 0
        '
        'FolderLabel
        '
        Me.FolderLabel.AutoSize = True
        Me.FolderLabel.Location = New System.Drawing.Point(8, 12)
        Me.FolderLabel.Name = "FolderLabel"
        Me.FolderLabel.TabIndex = 0
        Me.FolderLabel.Text = "Folder:"
        '
        'FolderTextBox
        '
        Me.FolderTextBox.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FolderTextBox.Location = New System.Drawing.Point(64, 9)
        Me.FolderTextBox.Name = "FolderTextBox"
        Me.FolderTextBox.Size = New System.Drawing.Size(596, 20)
        Me.FolderTextBox.TabIndex = 1
        '
        'BrowseButton
        '
        Me.BrowseButton.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BrowseButton.Location = New System.Drawing.Point(666, 7)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(38, 23)
        Me.BrowseButton.TabIndex = 2
        Me.BrowseButton.Text = "..."
        '
        'FilterLabel
        '
        Me.FilterLabel.AutoSize = True
        Me.FilterLabel.Location = New System.Drawing.Point(8, 40)
        Me.FilterLabel.Name = "FilterLabel"
        Me.FilterLabel.TabIndex = 3
        Me.FilterLabel.Text = "Filter:"
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Location = New System.Drawing.Point(64, 37)
        Me.FilterTextBox.Name = "FilterTextBox"
        Me.FilterTextBox.Size = New System.Drawing.Size(120, 20)
        Me.FilterTextBox.TabIndex = 4
        Me.FilterTextBox.Text = "*.*"
        '
        'IncludeSubFoldersCheckBox
        '
        Me.IncludeSubFoldersCheckBox.AutoSize = True
        Me.IncludeSubFoldersCheckBox.Location = New System.Drawing.Point(200, 38)
        Me.IncludeSubFoldersCheckBox.Name = "IncludeSubFoldersCheckBox"
        Me.IncludeSubFoldersCheckBox.TabIndex = 5
        Me.IncludeSubFoldersCheckBox.Text = "Include subfolders"
        '
        'StartButton
        '
        Me.StartButton.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.StartButton.Location = New System.Drawing.Point(548, 35)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(75, 23)
        Me.StartButton.TabIndex = 6
        Me.StartButton.Text = "Start"
        '
        'CancelWalkButton
        '
        Me.CancelWalkButton.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CancelWalkButton.Enabled = False
        Me.CancelWalkButton.Location = New System.Drawing.Point(629, 35)
        Me.CancelWalkButton.Name = "CancelWalkButton"
        Me.CancelWalkButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelWalkButton.TabIndex = 7
        Me.CancelWalkButton.Text = "Cancel"
        '
        'PanelHeader1
        '
        Me.PanelHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader1.Location = New System.Drawing.Point(0, 66)
        Me.PanelHeader1.Name = "PanelHeader1"
        Me.PanelHeader1.Size = New System.Drawing.Size(712, 24)
        Me.PanelHeader1.TabIndex = 1
        Me.PanelHeader1.Target = Me.GcMultiRow1
        Me.PanelHeader1.Text = "Files"
        '
        'GcMultiRow1
        '
        Me.GcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcMultiRow1.Location = New System.Drawing.Point(0, 90)
        Me.GcMultiRow1.Name = "GcMultiRow1"
        Me.GcMultiRow1.Size = New System.Drawing.Size(712, 402)
        Me.GcMultiRow1.TabIndex = 2
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 492)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(712, 22)
        Me.StatusStrip1.TabIndex = 3
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Text = "Ready"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'GcFileTimeStampForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 514)
        Me.Controls.Add(Me.GcMultiRow1)
        Me.Controls.Add(Me.PanelHeader1)
        Me.Controls.Add(Me.SearchPanel)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "GcFileTimeStampForm"
        Me.Text = "GcFileTimeStamp"
        Me.SearchPanel.ResumeLayout(False)
        Me.SearchPanel.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SearchPanel As System.Windows.Forms.Panel
    Friend WithEvents FolderLabel As System.Windows.Forms.Label
    Friend WithEvents FolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents FilterLabel As System.Windows.Forms.Label
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IncludeSubFoldersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents CancelWalkButton As System.Windows.Forms.Button
    Friend WithEvents PanelHeader1 As PanelHeader
    Friend WithEvents GcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
End Namespace
