Imports System.Windows.Forms
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Cells
    Partial Public Class CommonCellsUserControl
        Inherits DemoBaseUserControl
        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub CommonCellsUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            'set the template of the GcMultiRow control
            gcMultiRow1.Template = New CommonCellsTemplate

            'Allow user to add rows is not allowed in this sample
            gcMultiRow1.AllowUserToAddRows = False
            gcMultiRow1.AllowUserToDeleteRows = False

            ' Exactly one row is created, and users can neither add nor delete rows, so the grid
            ' keeps that single row.
            gcMultiRow1.RowCount = 1
        End Sub
    End Class
End Namespace
