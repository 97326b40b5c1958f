Namespace Demo2008.Demo.Behavior
Partial Class CustomFilterFormForDate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Windows Form Designer generated code"

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.fromDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.toDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SuspendLayout()
        ' 
        ' button1
        ' 
        Me.button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.button1.Location = New System.Drawing.Point(123, 114)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 21)
        Me.button1.TabIndex = 0
        Me.button1.Text = "OK"
        Me.button1.UseVisualStyleBackColor = True
        ' 
        ' button2
        ' 
        Me.button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.button2.Location = New System.Drawing.Point(204, 114)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(75, 21)
        Me.button2.TabIndex = 1
        Me.button2.Text = "Cancel"
        Me.button2.UseVisualStyleBackColor = True
        ' 
        ' label1
        ' 
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(18, 37)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(55, 12)
        Me.label1.TabIndex = 2
        Me.label1.Text = "From:"
        ' 
        ' label2
        ' 
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(18, 70)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(55, 12)
        Me.label2.TabIndex = 2
        Me.label2.Text = "To:"
        ' 
        ' fromDateTimePicker
        ' 
        Me.fromDateTimePicker.Location = New System.Drawing.Point(79, 34)
        Me.fromDateTimePicker.Name = "fromDateTimePicker"
        Me.fromDateTimePicker.Size = New System.Drawing.Size(200, 19)
        Me.fromDateTimePicker.TabIndex = 3
        ' 
        ' toDateTimePicker
        ' 
        Me.toDateTimePicker.Location = New System.Drawing.Point(79, 67)
        Me.toDateTimePicker.Name = "toDateTimePicker"
        Me.toDateTimePicker.Size = New System.Drawing.Size(200, 19)
        Me.toDateTimePicker.TabIndex = 3
        ' 
        ' CustomFilterFormForDate
        ' 
        Me.AcceptButton = Me.button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.button2
        Me.ClientSize = New System.Drawing.Size(296, 146)
        Me.Controls.Add(Me.toDateTimePicker)
        Me.Controls.Add(Me.fromDateTimePicker)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustomFilterFormForDate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select the range of employed date"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Private button1 As System.Windows.Forms.Button
    Private button2 As System.Windows.Forms.Button
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Friend fromDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend toDateTimePicker As System.Windows.Forms.DateTimePicker
End Class
End Namespace
