Imports PumpingPowerCalc.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The steps the tests share: the program's default form instances, answering its message boxes,
''' and closing every form after each test so the next one starts as the program does.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs a click that opens a message box, presses the box's button with the given text and
    ''' returns the box's caption; Nothing when no box opened.
    ''' </summary>
    Protected Shared Function Answer(ByVal button As String, ByVal click As Action) As String
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   caption = box.Text
                                   box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                               End Sub
        timer.Start()
        click()
        timer.Stop()
        Return caption
    End Function

    ''' <summary>
    ''' The three results labels, one line per unit.
    ''' </summary>
    Protected Function Results() As String()()
        Dim r = Forms.results
        Return {r.PHPLabel.Text.Split({vbCrLf}, StringSplitOptions.None),
                r.SPLabel.Text.Split({vbCrLf}, StringSplitOptions.None),
                r.Label4.Text.Split({vbCrLf}, StringSplitOptions.None)}
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
