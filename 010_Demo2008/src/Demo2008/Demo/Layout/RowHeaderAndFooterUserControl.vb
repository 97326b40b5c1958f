' On load, puts a custom template on the MultiRow grid, binds it to the mails binding source,
' names the left and right freeze cells with a transparent freeze line, and then fills the Mails
' table.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Layout
Partial Public Class RowHeaderAndFooterUserControl
    Inherits DemoBaseUserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub RowHeaderAndFooterUserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.gcMultiRow1.Template = New RowHeaderAndFooterTemplate()
        Me.gcMultiRow1.DataSource = Me.MailsBindingSource
        Me.gcMultiRow1.AllowUserToAddRows = False
        Me.gcMultiRow1.FreezeLeftCellName = "textBoxCell1"
        Me.gcMultiRow1.FreezeRightCellName = "numericUpDownCell3"
        Me.gcMultiRow1.FreezeLines = New FreezeLines(New Line(CType(6, LineStyle), Color.Transparent))
        ' The fill runs last, so the rows load into a grid that already has its template and
        ' binding source.
        Me.MailsTableAdapter.Fill(Me.sampleDataSet1.Mails)
    End Sub

End Class
End Namespace
