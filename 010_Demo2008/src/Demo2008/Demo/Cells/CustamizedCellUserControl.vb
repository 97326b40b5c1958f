Imports System.Windows.Forms

Namespace Demo2008.Demo.Cells
    ''' <summary>
    ''' an UserControl to show costumized cells
    ''' </summary>
    Partial Public Class CustamizedCellUserControl
        Inherits DemoBaseUserControl
        ''' <summary>
        ''' constructor
        ''' </summary>
        Public Sub New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' the Load event handler of the form.
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        Private Sub CustamizedCellUserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            'Set MyCustomizedCellTemplate as template.
            gcMultiRow1.Template = New CustomizedCellTemplate()
            ' The third row gets no values, so its list cell shows the NullValue text.
            gcMultiRow1.RowCount = 3

            gcMultiRow1(0, "editedProgressBarCell1").Value = 20
            ' Each CR LF-separated part must equal an item text exactly to be checked when editing
            ' starts.
            gcMultiRow1(0, "checkedListBoxCell1").Value = "Item1" & ControlChars.Cr & ControlChars.Lf & "Item2"

            gcMultiRow1(1, "editedProgressBarCell1").Value = 60
            gcMultiRow1(1, "checkedListBoxCell1").Value = "Item2" & ControlChars.Cr & ControlChars.Lf & "Item3"
        End Sub
    End Class
End Namespace
