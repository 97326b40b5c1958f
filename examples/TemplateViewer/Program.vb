''' <summary>Starts the viewer: TemplateViewer OfficeLookAndFeel | RoundedGrid | Tax1040</summary>
Public Module Program
    <STAThread()>
    Public Function Main(args As String()) As Integer
        ' Exactly one argument naming a listed template is accepted; anything else prints the
        ' usage to standard error and returns exit code 2 without opening a window.
        If args.Length <> 1 OrElse Not TemplateViewerForm.TemplateNames.Contains(args(0)) Then
            Console.Error.WriteLine("usage: TemplateViewer " & String.Join(" | ", TemplateViewerForm.TemplateNames))
            Return 2
        End If
        Application.EnableVisualStyles()
        Application.Run(New TemplateViewerForm(args(0)))
        Return 0
    End Function
End Module
