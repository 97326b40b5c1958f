Imports System.Drawing
Imports System.Reflection
Imports GrapeCity.Win.MultiRow

''' <summary>Helpers for driving forms in tests: show a form, let its events run, answer modal windows, click, key and type into grid cells.</summary>
Public Module Ui
    ''' <summary>Lets queued window messages (Load, Shown, paints, timers) run.</summary>
    Public Sub Pump(Optional times As Integer = 5)
        For i = 1 To times
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Runs an action; each modal window opened meanwhile is recorded by its caption and handed to answer (which closes it), or else closed.</summary>
    Public Function AnswerDialogs(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                    If f.Modal AndAlso Not Equals(f.Tag, "answered") Then
                        f.Tag = "answered"
                        seen.Add(f.Text)
                        If answer Is Nothing Then f.Close() Else answer(f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Dim method = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) _
            .First(Function(m) m.Name = name AndAlso m.GetParameters().Length = args.Length)
        Return method.Invoke(target, args)
    End Function

    ''' <summary>Where the grid draws a cell, in control pixels.</summary>
    Public Function Bounds(grid As GcMultiRow, cell As Cell) As Rectangle
        Dim r = CType(Invoke(grid, "GetCellDisplayRectangle", cell), Rectangle)
        Dim z = grid.ZoomFactor
        Return New Rectangle(CInt(r.X * z), CInt(r.Y * z), CInt(r.Width * z), CInt(r.Height * z))
    End Function

    ''' <summary>Presses, releases and so clicks the left button on a cell (by default at its centre; else this far from its left edge).</summary>
    Public Sub Click(grid As GcMultiRow, cell As Cell, Optional x As Integer = -1, Optional clicks As Integer = 1)
        Dim r = Bounds(grid, cell)
        Dim p As New Point(If(x < 0, r.X + r.Width \ 2, r.X + x), r.Y + r.Height \ 2)
        Dim e As New MouseEventArgs(MouseButtons.Left, clicks, p.X, p.Y, 0)
        Invoke(grid, "OnMouseDown", e)
        Invoke(grid, "OnMouseUp", e)
        Invoke(grid, "OnMouseClick", e)
        Pump(2)
    End Sub

    ''' <summary>A key as the grid gets it: shortcut keys first, then KeyDown.</summary>
    Public Sub Press(grid As Control, keyData As Keys)
        Dim msg = Message.Create(grid.Handle, &H100, CType(CInt(keyData And Keys.KeyCode), IntPtr), IntPtr.Zero)
        Dim args As Object() = {msg, keyData}
        If Not CBool(Invoke(grid, "ProcessCmdKey", args)) Then Invoke(grid, "OnKeyDown", New KeyEventArgs(keyData))
        Pump(2)
    End Sub

    Public Sub TypeChar(grid As Control, c As Char)
        Invoke(grid, "OnKeyPress", New KeyPressEventArgs(c))
    End Sub

    ''' <summary>Edits the current cell: starts editing, puts the text in the editor.</summary>
    Public Sub TypeInto(grid As GcMultiRow, text As String)
        Assert.True(grid.BeginEdit(True))
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>Selects a cell, types the text into its editor and moves to another cell.</summary>
    Public Sub TypeInto(cell As Cell, text As String, thenGoTo As Cell)
        Dim grid = cell.GcMultiRow
        grid.CurrentCell = cell
        TypeInto(grid, text)
        grid.CurrentCell = thenGoTo
        Pump()
    End Sub

    Public Function Shown(cell As Cell) As String
        Return CStr(cell.FormattedValue)
    End Function
End Module
