Namespace Demo2008.Demo

    ''' --------------------------------------------
    ''' <summary>
    ''' The base of every demo page: a header strip that shows the page's Title and Description,
    ''' and panelMain below it, into which each page puts its own controls.
    ''' </summary>
    ''' --------------------------------------------
    Public Class DemoBaseUserControl
        Inherits UserControl

        Protected Friend panelMain As Panel
        Private headerPanel As Panel
        Private titleLabel As Label
        Private descriptionLabel As Label

        Public Sub New()
            Me.panelMain = New Panel()
            Me.headerPanel = New Panel()
            Me.titleLabel = New Label()
            Me.descriptionLabel = New Label()
            Me.SuspendLayout()

            Me.titleLabel.Dock = DockStyle.Top
            Me.titleLabel.Height = 32
            Me.titleLabel.Font = New Font(Me.Font.FontFamily, 14.0!, FontStyle.Bold)
            Me.titleLabel.TextAlign = ContentAlignment.MiddleLeft
            Me.titleLabel.Name = "titleLabel"

            Me.descriptionLabel.Dock = DockStyle.Fill
            Me.descriptionLabel.Name = "descriptionLabel"

            Me.headerPanel.Dock = DockStyle.Top
            Me.headerPanel.Height = 89
            Me.headerPanel.Name = "headerPanel"
            Me.headerPanel.Controls.Add(Me.descriptionLabel)
            Me.headerPanel.Controls.Add(Me.titleLabel)

            Me.panelMain.Dock = DockStyle.Fill
            Me.panelMain.Name = "panelMain"

            ' The control added last docks first: the header takes the top, panelMain the rest.
            Me.Controls.Add(Me.panelMain)
            Me.Controls.Add(Me.headerPanel)
            Me.AutoScaleMode = AutoScaleMode.Font
            Me.Padding = New Padding(12, 12, 12, 2)
            Me.Size = New Size(690, 510)
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>The page's name, shown in the header and in the browser's list.</summary>
        Public Property Title() As String
            Get
                Return Me.titleLabel.Text
            End Get
            Set(ByVal value As String)
                Me.titleLabel.Text = value
            End Set
        End Property

        ''' <summary>What the page shows, under its title.</summary>
        Public Property Description() As String
            Get
                Return Me.descriptionLabel.Text
            End Get
            Set(ByVal value As String)
                Me.descriptionLabel.Text = value
            End Set
        End Property

    End Class

End Namespace
