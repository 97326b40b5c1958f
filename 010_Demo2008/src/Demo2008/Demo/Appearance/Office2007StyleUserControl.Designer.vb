Namespace Demo2008.Demo.Appearance
Partial Class Office2007StyleUserControl
    Inherits Demo.DemoBaseUserControl

    ''' <summary> 
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (Not components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

#Region "Component Designer generated code"

    ''' <summary> 
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.blueRadioButton = New System.Windows.Forms.RadioButton()
        Me.noneRadioButton = New System.Windows.Forms.RadioButton()
        Me.blackRadioButton = New System.Windows.Forms.RadioButton()
        Me.silverRadioButton = New System.Windows.Forms.RadioButton()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.panelMain.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.gcMultiRow1)
        Me.panelMain.Controls.Add(Me.groupBox1)
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.blueRadioButton)
        Me.groupBox1.Controls.Add(Me.noneRadioButton)
        Me.groupBox1.Controls.Add(Me.blackRadioButton)
        Me.groupBox1.Controls.Add(Me.silverRadioButton)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox1.Size = New System.Drawing.Size(588, 60)
        Me.groupBox1.TabIndex = 2
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Office2007 Style"
        '
        'blueRadioButton
        '
        Me.blueRadioButton.AutoSize = True
        Me.blueRadioButton.Location = New System.Drawing.Point(19, 22)
        Me.blueRadioButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.blueRadioButton.Name = "blueRadioButton"
        Me.blueRadioButton.Size = New System.Drawing.Size(51, 22)
        Me.blueRadioButton.TabIndex = 0
        Me.blueRadioButton.Text = "Blue"
        Me.blueRadioButton.UseVisualStyleBackColor = True
        '
        'noneRadioButton
        '
        Me.noneRadioButton.AutoSize = True
        Me.noneRadioButton.Location = New System.Drawing.Point(285, 22)
        Me.noneRadioButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.noneRadioButton.Name = "noneRadioButton"
        Me.noneRadioButton.Size = New System.Drawing.Size(50, 22)
        Me.noneRadioButton.TabIndex = 3
        Me.noneRadioButton.Text = "(None)"
        Me.noneRadioButton.UseVisualStyleBackColor = True
        '
        'blackRadioButton
        '
        Me.blackRadioButton.AutoSize = True
        Me.blackRadioButton.Location = New System.Drawing.Point(195, 22)
        Me.blackRadioButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.blackRadioButton.Name = "blackRadioButton"
        Me.blackRadioButton.Size = New System.Drawing.Size(57, 22)
        Me.blackRadioButton.TabIndex = 2
        Me.blackRadioButton.Text = "Black"
        Me.blackRadioButton.UseVisualStyleBackColor = True
        '
        'silverRadioButton
        '
        Me.silverRadioButton.AutoSize = True
        Me.silverRadioButton.Location = New System.Drawing.Point(103, 22)
        Me.silverRadioButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.silverRadioButton.Name = "silverRadioButton"
        Me.silverRadioButton.Size = New System.Drawing.Size(59, 22)
        Me.silverRadioButton.TabIndex = 1
        Me.silverRadioButton.Text = "Silver"
        Me.silverRadioButton.UseVisualStyleBackColor = True
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 60)
        Me.gcMultiRow1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(588, 411)
        Me.gcMultiRow1.TabIndex = 3
        Me.gcMultiRow1.Text = "gcMultiRow1"
        '
        'Office2007StyleUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Displays office2007 style for GcMultiRow."
        Me.Name = "Office2007StyleUserControl"
        Me.Title = "Office2007 Style"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

    Private WithEvents blueRadioButton As System.Windows.Forms.RadioButton
    Private WithEvents noneRadioButton As System.Windows.Forms.RadioButton
    Private WithEvents blackRadioButton As System.Windows.Forms.RadioButton
    Private WithEvents silverRadioButton As System.Windows.Forms.RadioButton
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
End Class
End Namespace
