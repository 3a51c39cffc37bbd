''' <summary>
''' Drives the program's windows as a user would: opens the main window, clicks grid cells and answers
''' the message boxes, save dialogs and previews that open meanwhile.
''' </summary>
Friend Module WindowDriver

    Private Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    Friend Function OpenMainWindow() As frmCompendiumMain
        Dim f As New frmCompendiumMain()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Opens the main window and searches with every field empty, which lists every decision.
    ''' </summary>
    Friend Function Search() As frmCompendiumMain
        Dim f = OpenMainWindow()
        f.btnPerformSearch.PerformClick()
        Return f
    End Function

    Friend Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>
    ''' Clicks the cell of a grid control's list in the given row and field.
    ''' </summary>
    Friend Sub ClickCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As Integer, ByVal field As String)
        Dim list = DirectCast(grid.Controls(0).Controls(0), DataGridView)
        Dim col = list.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = field)
        list.CurrentCell = list(col.Index, row)
        Dim args As New DataGridViewCellEventArgs(col.Index, row)
        GetType(DataGridView).GetMethod("OnCellClick", Hidden).Invoke(list, {args})
        GetType(DataGridView).GetMethod("OnCellContentClick", Hidden).Invoke(list, {args})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The editor that the details card of grid shows after the caption, once the card is laid out.
    ''' </summary>
    Friend Function CardEditor(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal caption As String) As Control
        Application.DoEvents()
        Dim label = AllControls(grid).OfType(Of Label).First(Function(c) c.Text = caption & ":")
        Return label.Parent.Controls(label.Parent.Controls.GetChildIndex(label) + 1)
    End Function

    ''' <summary>
    ''' Runs action, answering each message box with answer, clicking Save (or Cancel when saveAs is
    ''' Nothing) in each save dialog and closing each preview. Returns what the boxes and previews showed.
    ''' </summary>
    Friend Function Answering(ByVal action As Action, ByVal answer As DialogResult, Optional ByVal saveAs As Boolean = False) As List(Of String)
        Dim shown As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, _
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form).ToList()
                        Select Case f.GetType.Name
                            Case "MessageBoxForm"
                                shown.Add(f.Text & ": " & CStr(f.GetType.GetField("msgbox_text", Hidden).GetValue(f)))
                                f.DialogResult = answer
                            Case "DialogForm"
                                AllControls(f).OfType(Of Button).First(Function(b) b.Text = If(saveAs, "Save", "Cancel")).PerformClick()
                            Case "PreviewForm"
                                shown.Add(String.Join(vbLf, AllControls(f).OfType(Of Panel).Select(Function(p) p.Text)))
                                f.Close()
                        End Select
                    Next
                End Sub
            t.Start()
            action()
        End Using
        Return shown
    End Function
End Module

Friend Module DialogDriver
    ''' <summary>
    ''' Runs open, and when it opens a new modal form of type T, runs inspect on it and closes it. Fails when none opens.
    ''' </summary>
    Friend Sub WithDialog(Of T As Form)(ByVal open As Action, ByVal inspect As Action(Of T))
        Dim before = Application.OpenForms.Cast(Of Form).ToList(), err As Exception = Nothing, seen As Form = Nothing
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, _
                Sub()
                    Dim d = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible AndAlso Not before.Contains(x))
                    If d Is Nothing Then Return
                    tm.Stop()
                    seen = d
                    Try
                        Application.DoEvents()
                        inspect(d)
                    Catch ex As Exception
                        err = ex
                    Finally
                        d.Close()
                    End Try
                End Sub
            tm.Start()
            open()
        End Using
        If seen Is Nothing Then Throw New InvalidOperationException("No " & GetType(T).Name & " opened")
        seen.Dispose()
        If err IsNot Nothing Then Throw err
    End Sub
End Module
